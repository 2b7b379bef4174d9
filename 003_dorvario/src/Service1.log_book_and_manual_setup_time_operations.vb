' Client calls to a SOAP web service that record manual setup time, internal activity lists and
' machine log book entries. Each operation comes in three calling styles: a blocking call, a
' Begin/End pair and an event-based Async call. Every style builds the same positional argument
' array. The Begin and Async forms name the blocking method as a string, so the base protocol
' reads that method's SOAP attribute and parameter list to build the message. Each operation keeps
' one lazily created completion delegate per instance, and that delegate raises the matching
' Completed event only when a handler is attached.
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
        ''' The action URI and the two namespaces must match what the server expects. With Literal
        ''' use and Wrapped style, the nine arguments become child elements of one wrapper element
        ''' named after the operation. The Begin and Async forms below have no attribute of their
        ''' own; they reuse this one through the method name string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_manuell_setup_time", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_manuell_setup_time(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal work_order_no As String, ByVal card_no As String, ByVal location As Integer, ByVal trans_time As System.DateTime, ByVal setup_time As Double, ByVal employee As String) As String
            ' Invoke finds this method by the name string, serializes the array against its
            ' parameters by position, and blocks until the reply arrives. A SOAP fault is thrown
            ' as a SoapException. Here location is an Integer, while the log book operations send
            ' it as a String. trans_time goes out as xs:dateTime, and its Kind decides whether an
            ' offset is written.
            Dim results() As Object = Me.Invoke("fensavo_save_manuell_setup_time", New Object() {company_id, company_key, machine_id, work_order_no, card_no, location, trans_time, setup_time, employee})
            ' Element 0 of the result array holds the return value. If the response carries no
            ' value for it, this returns Nothing rather than an empty string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the same request and returns at once without waiting for the server. callback and
        ''' asyncState are handed to the base class unchanged, and the returned IAsyncResult is what
        ''' Endfensavo_save_manuell_setup_time takes to collect the string.
        ''' </summary>
        Public Function Beginfensavo_save_manuell_setup_time(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal work_order_no As String, ByVal card_no As String, ByVal location As Integer, ByVal trans_time As System.DateTime, ByVal setup_time As Double, ByVal employee As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The name string must match the attributed blocking method exactly. If that method is
            ' renamed without changing this string, the compiler still accepts it, and the lookup
            ' fails only at run time.
            Return Me.BeginInvoke("fensavo_save_manuell_setup_time", New Object() {company_id, company_key, machine_id, work_order_no, card_no, location, trans_time, setup_time, employee}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Call this once with the IAsyncResult from Beginfensavo_save_manuell_setup_time. It
        ''' blocks until the call finishes, and any fault or transport error is rethrown here, not
        ''' in the callback.
        ''' </summary>
        Public Function Endfensavo_save_manuell_setup_time(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke yields the same array shape that Invoke does, with the return value at
            ' index 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so a Completed handler cannot tell two concurrent calls of
        ''' this operation apart by UserState.
        ''' </summary>
        Public Overloads Sub fensavo_save_manuell_setup_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal work_order_no As String, ByVal card_no As String, ByVal location As Integer, ByVal trans_time As System.DateTime, ByVal setup_time As Double, ByVal employee As String)
            Me.fensavo_save_manuell_setup_timeAsync(company_id, company_key, machine_id, work_order_no, card_no, location, trans_time, setup_time, employee, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns immediately and later raises fensavo_save_manuell_setup_timeCompleted. The base
        ''' class tracks pending calls by userState, so a non-Nothing userState has to be unique
        ''' among the calls still running on this instance. The same value is what CancelAsync takes
        ''' to cancel one call.
        ''' </summary>
        Public Overloads Sub fensavo_save_manuell_setup_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal work_order_no As String, ByVal card_no As String, ByVal location As Integer, ByVal trans_time As System.DateTime, ByVal setup_time As Double, ByVal employee As String, ByVal userState As Object)
            ' The completion delegate is built on the first async call and then kept in the field,
            ' so every later call on this instance reuses that one delegate.
            If (Me.fensavo_save_manuell_setup_timeOperationCompleted Is Nothing) Then
                Me.fensavo_save_manuell_setup_timeOperationCompleted = AddressOf Me.Onfensavo_save_manuell_setup_timeOperationCompleted
            End If
            ' This argument array must keep the order and count of the blocking method's array.
            ' InvokeAsync reports the outcome by calling the stored delegate with an
            ' InvokeCompletedEventArgs, posted through the synchronization context captured when
            ' the call started.
            Me.InvokeAsync("fensavo_save_manuell_setup_time", New Object() {company_id, company_key, machine_id, work_order_no, card_no, location, trans_time, setup_time, employee}, Me.fensavo_save_manuell_setup_timeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Takes Object because the stored delegate has the SendOrPostCallback shape that the base
        ''' class calls.
        ''' </summary>
        Private Sub Onfensavo_save_manuell_setup_timeOperationCompleted(ByVal arg As Object)
            ' VB keeps an event's handlers in the hidden backing field named after the event plus
            ' Event, and that field is Nothing when no handler is attached. In that case the
            ' results, any Error and the Cancelled flag are dropped without notice.
            If (Not (Me.fensavo_save_manuell_setup_timeCompletedEvent) Is Nothing) Then
                ' The cast holds because InvokeAsync hands this delegate an
                ' InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged. A failed or
                ' cancelled call raises this event too, so handlers need to look at Error and
                ' Cancelled before using the result.
                RaiseEvent fensavo_save_manuell_setup_timeCompleted(Me, New fensavo_save_manuell_setup_timeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends only the company pair. The string reply comes back in element 0, as it does for
        ''' the other string operations here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_internal_activity_action_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_internal_activity_action_list(ByVal company_id As String, ByVal company_key As String) As String
            ' The array has two elements in parameter order; the call blocks, and a server fault
            ' surfaces as an exception from this line.
            Dim results() As Object = Me.Invoke("fensavo_save_internal_activity_action_list", New Object() {company_id, company_key})
            ' Returns Nothing when the response holds no value for the result element.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Callback runs on a thread-pool thread; pair it with
        ''' Endfensavo_save_internal_activity_action_list.
        ''' </summary>
        Public Function Beginfensavo_save_internal_activity_action_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same two arguments, in the same order, as the blocking call. The name
            ' string ties this call to the attributed method above.
            Return Me.BeginInvoke("fensavo_save_internal_activity_action_list", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by
        ''' Beginfensavo_save_internal_activity_action_list. Errors from the request are rethrown
        ''' here.
        ''' </summary>
        Public Function Endfensavo_save_internal_activity_action_list(ByVal asyncResult As System.IAsyncResult) As String
            ' The result array has the same shape as the one from Invoke, with the string at index
            ' 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with userState set to Nothing, so concurrent calls made through this overload
        ''' share one UserState value in the Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_save_internal_activity_action_listAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_save_internal_activity_action_listAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' The event-based form for the company pair. It returns at once, and the outcome arrives
        ''' through fensavo_save_internal_activity_action_listCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_save_internal_activity_action_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Creates the completion delegate once per instance, on the first call, and reuses it
            ' afterwards.
            If (Me.fensavo_save_internal_activity_action_listOperationCompleted Is Nothing) Then
                Me.fensavo_save_internal_activity_action_listOperationCompleted = AddressOf Me.Onfensavo_save_internal_activity_action_listOperationCompleted
            End If
            ' userState is kept with the pending call and comes back in the event arguments. It is
            ' also the key CancelAsync uses.
            Me.InvokeAsync("fensavo_save_internal_activity_action_list", New Object() {company_id, company_key}, Me.fensavo_save_internal_activity_action_listOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class calls this when the request finishes, fails or is cancelled.
        ''' </summary>
        Private Sub Onfensavo_save_internal_activity_action_listOperationCompleted(ByVal arg As Object)
            ' With no handler attached to the Completed event, the outcome, including any error,
            ' is discarded here.
            If (Not (Me.fensavo_save_internal_activity_action_listCompletedEvent) Is Nothing) Then
                ' The Object parameter carries the InvokeCompletedEventArgs that InvokeAsync
                ' produced.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the four values into the operation-specific event arguments and raises the
                ' event on this instance as sender.
                RaiseEvent fensavo_save_internal_activity_action_listCompleted(Me, New fensavo_save_internal_activity_action_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Machine log book entry with eight arguments. log_order_no is an Integer and location a
        ''' String, and the reply is a plain string rather than a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_log_book_machine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_log_book_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal log_order_no As Integer, ByVal problem_description As String, ByVal location As String, ByVal location_detail As String, ByVal latest_update_by As String) As String
            ' Value types such as log_order_no are always written, so 0 is sent as 0. String
            ' arguments left as Nothing are omitted from the request body by the serializer rather
            ' than sent empty.
            Dim results() As Object = Me.Invoke("fensavo_save_log_book_machine", New Object() {company_id, company_key, machine_id, log_order_no, problem_description, location, location_detail, latest_update_by})
            ' The string reply is taken from index 0; Nothing comes back when the response gives
            ' no value.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Argument list must stay identical to fensavo_save_log_book_machine.
        ''' </summary>
        Public Function Beginfensavo_save_log_book_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal log_order_no As Integer, ByVal problem_description As String, ByVal location As String, ByVal location_detail As String, ByVal latest_update_by As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The eight values are passed in the same positions as in the blocking call. callback
            ' runs when the request completes, and asyncState is returned through
            ' IAsyncResult.AsyncState.
            Return Me.BeginInvoke("fensavo_save_log_book_machine", New Object() {company_id, company_key, machine_id, log_order_no, problem_description, location, location_detail, latest_update_by}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with Beginfensavo_save_log_book_machine. Any fault or transport error from the
        ''' request is thrown from this call.
        ''' </summary>
        Public Function Endfensavo_save_log_book_machine(ByVal asyncResult As System.IAsyncResult) As String
            ' The array from EndInvoke has the same layout as the one from Invoke.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 holds the string the server returned.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Shortcut overload that uses Nothing for userState.
        ''' </summary>
        Public Overloads Sub fensavo_save_log_book_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal log_order_no As Integer, ByVal problem_description As String, ByVal location As String, ByVal location_detail As String, ByVal latest_update_by As String)
            ' Delegates to the full overload below, so both overloads share the same completion
            ' delegate and event.
            Me.fensavo_save_log_book_machineAsync(company_id, company_key, machine_id, log_order_no, problem_description, location, location_detail, latest_update_by, Nothing)
        End Sub
        
        ''' <summary>
        ''' The event-based form of the machine log book save. Completion is reported through
        ''' fensavo_save_log_book_machineCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_save_log_book_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal log_order_no As Integer, ByVal problem_description As String, ByVal location As String, ByVal location_detail As String, ByVal latest_update_by As String, ByVal userState As Object)
            ' The delegate field starts as Nothing, and the first call here fills it.
            If (Me.fensavo_save_log_book_machineOperationCompleted Is Nothing) Then
                ' Points the delegate at the private handler below, which turns the raw completion
                ' into the typed event.
                Me.fensavo_save_log_book_machineOperationCompleted = AddressOf Me.Onfensavo_save_log_book_machineOperationCompleted
            End If
            ' The argument order must stay aligned with the blocking method, because the array is
            ' mapped to that method's parameters by position.
            Me.InvokeAsync("fensavo_save_log_book_machine", New Object() {company_id, company_key, machine_id, log_order_no, problem_description, location, location_detail, latest_update_by}, Me.fensavo_save_log_book_machineOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler invoked by the base class with the completion object for this operation.
        ''' </summary>
        Private Sub Onfensavo_save_log_book_machineOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached. Nothing else observes the result in that
            ' case.
            If (Not (Me.fensavo_save_log_book_machineCompletedEvent) Is Nothing) Then
                ' Casts the Object argument back to the InvokeCompletedEventArgs that the base
                ' class supplied.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with this proxy as sender, passing through Results, Error,
                ' Cancelled and UserState.
                RaiseEvent fensavo_save_log_book_machineCompleted(Me, New fensavo_save_log_book_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same fields as fensavo_save_log_book_machine with create_emp added last. The server
        ''' chooses its handler by the action URI and wrapper element name, so this name must be
        ''' called to send create_emp at all.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_log_book_machine_2_3_K", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_log_book_machine_2_3_K(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal log_order_no As Integer, ByVal problem_description As String, ByVal location As String, ByVal location_detail As String, ByVal latest_update_by As String, ByVal create_emp As String) As String
            ' The array is matched to parameters by position, not by name. Swapping two string
            ' entries here would still compile, and each value would then be sent under the
            ' other's element name.
            Dim results() As Object = Me.Invoke("fensavo_save_log_book_machine_2_3_K", New Object() {company_id, company_key, machine_id, log_order_no, problem_description, location, location_detail, latest_update_by, create_emp})
            ' The reply is a string at index 0, as in fensavo_save_log_book_machine.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Argument list must stay identical to fensavo_save_log_book_machine_2_3_K.
        ''' </summary>
        Public Function Beginfensavo_save_log_book_machine_2_3_K(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal log_order_no As Integer, ByVal problem_description As String, ByVal location As String, ByVal location_detail As String, ByVal latest_update_by As String, ByVal create_emp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Nine values plus callback and asyncState. The name string must match the attributed
            ' method for the message to be built.
            Return Me.BeginInvoke("fensavo_save_log_book_machine_2_3_K", New Object() {company_id, company_key, machine_id, log_order_no, problem_description, location, location_detail, latest_update_by, create_emp}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult from Beginfensavo_save_log_book_machine_2_3_K and rethrows any
        ''' error that the request produced.
        ''' </summary>
        Public Function Endfensavo_save_log_book_machine_2_3_K(ByVal asyncResult As System.IAsyncResult) As String
            ' The result array has the same shape as the one from Invoke.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the string at index 0, or Nothing when the response has none.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub fensavo_save_log_book_machine_2_3_KAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal log_order_no As Integer, ByVal problem_description As String, ByVal location As String, ByVal location_detail As String, ByVal latest_update_by As String, ByVal create_emp As String)
            ' Forwards all nine values unchanged, with create_emp still last.
            Me.fensavo_save_log_book_machine_2_3_KAsync(company_id, company_key, machine_id, log_order_no, problem_description, location, location_detail, latest_update_by, create_emp, Nothing)
        End Sub
        
        ''' <summary>
        ''' The event-based form of the call that carries create_emp. The outcome comes through
        ''' fensavo_save_log_book_machine_2_3_KCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_save_log_book_machine_2_3_KAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal log_order_no As Integer, ByVal problem_description As String, ByVal location As String, ByVal location_detail As String, ByVal latest_update_by As String, ByVal create_emp As String, ByVal userState As Object)
            ' The delegate is created once for the instance, then reused by every later call of
            ' this operation.
            If (Me.fensavo_save_log_book_machine_2_3_KOperationCompleted Is Nothing) Then
                ' Binds the delegate to the private completion handler for this operation.
                Me.fensavo_save_log_book_machine_2_3_KOperationCompleted = AddressOf Me.Onfensavo_save_log_book_machine_2_3_KOperationCompleted
            End If
            ' Same nine-element array as the blocking call, followed by the shared delegate and
            ' userState.
            Me.InvokeAsync("fensavo_save_log_book_machine_2_3_K", New Object() {company_id, company_key, machine_id, log_order_no, problem_description, location, location_detail, latest_update_by, create_emp}, Me.fensavo_save_log_book_machine_2_3_KOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the request started by fensavo_save_log_book_machine_2_3_KAsync finishes,
        ''' fails or is cancelled.
        ''' </summary>
        Private Sub Onfensavo_save_log_book_machine_2_3_KOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the outcome, including any Error, is dropped.
            If (Not (Me.fensavo_save_log_book_machine_2_3_KCompletedEvent) Is Nothing) Then
                ' The Object argument is the InvokeCompletedEventArgs supplied by InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed event with the four completion values passed through unchanged.
                RaiseEvent fensavo_save_log_book_machine_2_3_KCompleted(Me, New fensavo_save_log_book_machine_2_3_KCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Twenty parameters. create_new goes out as xs:boolean, priority and log_order_no as
        ''' integers, and planned_start_time as xs:dateTime. The reply is read back as a DataSet
        ''' instead of a string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_log_book", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_log_book(ByVal company_id As String, ByVal company_key As String, ByVal create_new As Boolean, ByVal machine_id As String, ByVal department As String, ByVal status As String, ByVal other_equipment As String, ByVal category As String, ByVal tool As String, ByVal employee As String, ByVal location As String, ByVal location_detail As String, ByVal problem_description As String, ByVal resolution_description As String, ByVal transaction_link As String, ByVal latest_update_by As String, ByVal priority As Integer, ByVal planned_start_time As System.DateTime, ByVal file_path As String, ByVal log_order_no As Integer) As System.Data.DataSet
            ' The twenty-element array has to match the parameter list position by position.
            ' Because it is typed Object, a value of the wrong type compiles and fails only when
            ' it is serialized at run time.
            Dim results() As Object = Me.Invoke("fensavo_save_log_book", New Object() {company_id, company_key, create_new, machine_id, department, status, other_equipment, category, tool, employee, location, location_detail, problem_description, resolution_description, transaction_link, latest_update_by, priority, planned_start_time, file_path, log_order_no})
            ' The DataSet is rebuilt from the schema and data in the response. It is Nothing if
            ' the response carries no result element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Argument list must stay identical to fensavo_save_log_book.
        ''' </summary>
        Public Function Beginfensavo_save_log_book(ByVal company_id As String, ByVal company_key As String, ByVal create_new As Boolean, ByVal machine_id As String, ByVal department As String, ByVal status As String, ByVal other_equipment As String, ByVal category As String, ByVal tool As String, ByVal employee As String, ByVal location As String, ByVal location_detail As String, ByVal problem_description As String, ByVal resolution_description As String, ByVal transaction_link As String, ByVal latest_update_by As String, ByVal priority As Integer, ByVal planned_start_time As System.DateTime, ByVal file_path As String, ByVal log_order_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The twenty values are in blocking-call order, followed by callback and asyncState.
            ' The name string links this call to the attributed method's SOAP settings.
            Return Me.BeginInvoke("fensavo_save_log_book", New Object() {company_id, company_key, create_new, machine_id, department, status, other_equipment, category, tool, employee, location, location_detail, problem_description, resolution_description, transaction_link, latest_update_by, priority, planned_start_time, file_path, log_order_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with Beginfensavo_save_log_book and returns the DataSet, or throws whatever error
        ''' the request hit.
        ''' </summary>
        Public Function Endfensavo_save_log_book(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke returns the same array layout as Invoke.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The cast targets DataSet, matching the blocking method's return type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Uses Nothing as userState, so concurrent calls through this overload all report the same
        ''' UserState.
        ''' </summary>
        Public Overloads Sub fensavo_save_log_bookAsync(ByVal company_id As String, ByVal company_key As String, ByVal create_new As Boolean, ByVal machine_id As String, ByVal department As String, ByVal status As String, ByVal other_equipment As String, ByVal category As String, ByVal tool As String, ByVal employee As String, ByVal location As String, ByVal location_detail As String, ByVal problem_description As String, ByVal resolution_description As String, ByVal transaction_link As String, ByVal latest_update_by As String, ByVal priority As Integer, ByVal planned_start_time As System.DateTime, ByVal file_path As String, ByVal log_order_no As Integer)
            ' Forwards the twenty values in order to the full overload.
            Me.fensavo_save_log_bookAsync(company_id, company_key, create_new, machine_id, department, status, other_equipment, category, tool, employee, location, location_detail, problem_description, resolution_description, transaction_link, latest_update_by, priority, planned_start_time, file_path, log_order_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' The event-based form. The DataSet arrives through fensavo_save_log_bookCompleted rather
        ''' than as a return value.
        ''' </summary>
        Public Overloads Sub fensavo_save_log_bookAsync(ByVal company_id As String, ByVal company_key As String, ByVal create_new As Boolean, ByVal machine_id As String, ByVal department As String, ByVal status As String, ByVal other_equipment As String, ByVal category As String, ByVal tool As String, ByVal employee As String, ByVal location As String, ByVal location_detail As String, ByVal problem_description As String, ByVal resolution_description As String, ByVal transaction_link As String, ByVal latest_update_by As String, ByVal priority As Integer, ByVal planned_start_time As System.DateTime, ByVal file_path As String, ByVal log_order_no As Integer, ByVal userState As Object)
            ' The first async call on the instance creates the delegate, and later calls reuse it.
            If (Me.fensavo_save_log_bookOperationCompleted Is Nothing) Then
                ' Points the delegate at Onfensavo_save_log_bookOperationCompleted.
                Me.fensavo_save_log_bookOperationCompleted = AddressOf Me.Onfensavo_save_log_bookOperationCompleted
            End If
            ' userState must differ from that of any other call still pending on this instance
            ' when it is not Nothing, since the base class tracks pending calls by it.
            Me.InvokeAsync("fensavo_save_log_book", New Object() {company_id, company_key, create_new, machine_id, department, status, other_equipment, category, tool, employee, location, location_detail, problem_description, resolution_description, transaction_link, latest_update_by, priority, planned_start_time, file_path, log_order_no}, Me.fensavo_save_log_bookOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the log book save. The base class calls it once per finished
        ''' request.
        ''' </summary>
        Private Sub Onfensavo_save_log_bookOperationCompleted(ByVal arg As Object)
            ' No attached handler means the DataSet, and any error, are discarded here.
            If (Not (Me.fensavo_save_log_bookCompletedEvent) Is Nothing) Then
                ' Recovers the InvokeCompletedEventArgs from the Object parameter.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results, Error, Cancelled and UserState into the typed event arguments
                ' and raises the event.
                RaiseEvent fensavo_save_log_bookCompleted(Me, New fensavo_save_log_bookCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same twenty fields as fensavo_save_log_book with create_emp added last; only this name
        ''' sends create_emp.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_log_book_2_3_K", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_log_book_2_3_K(ByVal company_id As String, ByVal company_key As String, ByVal create_new As Boolean, ByVal machine_id As String, ByVal department As String, ByVal status As String, ByVal other_equipment As String, ByVal category As String, ByVal tool As String, ByVal employee As String, ByVal location As String, ByVal location_detail As String, ByVal problem_description As String, ByVal resolution_description As String, ByVal transaction_link As String, ByVal latest_update_by As String, ByVal priority As Integer, ByVal planned_start_time As System.DateTime, ByVal file_path As String, ByVal log_order_no As Integer, ByVal create_emp As String) As System.Data.DataSet
            ' Twenty-one elements, with create_emp at index 20. The element order is what decides
            ' which parameter each value is sent as.
            Dim results() As Object = Me.Invoke("fensavo_save_log_book_2_3_K", New Object() {company_id, company_key, create_new, machine_id, department, status, other_equipment, category, tool, employee, location, location_detail, problem_description, resolution_description, transaction_link, latest_update_by, priority, planned_start_time, file_path, log_order_no, create_emp})
            ' Returns the DataSet from index 0, or Nothing when the response carries no result.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Argument list must stay identical to fensavo_save_log_book_2_3_K.
        ''' </summary>
        Public Function Beginfensavo_save_log_book_2_3_K(ByVal company_id As String, ByVal company_key As String, ByVal create_new As Boolean, ByVal machine_id As String, ByVal department As String, ByVal status As String, ByVal other_equipment As String, ByVal category As String, ByVal tool As String, ByVal employee As String, ByVal location As String, ByVal location_detail As String, ByVal problem_description As String, ByVal resolution_description As String, ByVal transaction_link As String, ByVal latest_update_by As String, ByVal priority As Integer, ByVal planned_start_time As System.DateTime, ByVal file_path As String, ByVal log_order_no As Integer, ByVal create_emp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same twenty-one values in the same positions, plus callback and asyncState.
            Return Me.BeginInvoke("fensavo_save_log_book_2_3_K", New Object() {company_id, company_key, create_new, machine_id, department, status, other_equipment, category, tool, employee, location, location_detail, problem_description, resolution_description, transaction_link, latest_update_by, priority, planned_start_time, file_path, log_order_no, create_emp}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult from Beginfensavo_save_log_book_2_3_K. Request errors are thrown
        ''' from here.
        ''' </summary>
        Public Function Endfensavo_save_log_book_2_3_K(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke's array has the same layout as the one from Invoke.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts index 0 to DataSet, as the blocking call does.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_save_log_book_2_3_KAsync(ByVal company_id As String, ByVal company_key As String, ByVal create_new As Boolean, ByVal machine_id As String, ByVal department As String, ByVal status As String, ByVal other_equipment As String, ByVal category As String, ByVal tool As String, ByVal employee As String, ByVal location As String, ByVal location_detail As String, ByVal problem_description As String, ByVal resolution_description As String, ByVal transaction_link As String, ByVal latest_update_by As String, ByVal priority As Integer, ByVal planned_start_time As System.DateTime, ByVal file_path As String, ByVal log_order_no As Integer, ByVal create_emp As String)
            ' Forwards all twenty-one values, with create_emp still in the last position before
            ' userState.
            Me.fensavo_save_log_book_2_3_KAsync(company_id, company_key, create_new, machine_id, department, status, other_equipment, category, tool, employee, location, location_detail, problem_description, resolution_description, transaction_link, latest_update_by, priority, planned_start_time, file_path, log_order_no, create_emp, Nothing)
        End Sub
        
        ''' <summary>
        ''' The event-based form. The outcome arrives through fensavo_save_log_book_2_3_KCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_save_log_book_2_3_KAsync(ByVal company_id As String, ByVal company_key As String, ByVal create_new As Boolean, ByVal machine_id As String, ByVal department As String, ByVal status As String, ByVal other_equipment As String, ByVal category As String, ByVal tool As String, ByVal employee As String, ByVal location As String, ByVal location_detail As String, ByVal problem_description As String, ByVal resolution_description As String, ByVal transaction_link As String, ByVal latest_update_by As String, ByVal priority As Integer, ByVal planned_start_time As System.DateTime, ByVal file_path As String, ByVal log_order_no As Integer, ByVal create_emp As String, ByVal userState As Object)
            ' Fills the delegate field only on first use, so one delegate serves all calls of this
            ' operation on the instance.
            If (Me.fensavo_save_log_book_2_3_KOperationCompleted Is Nothing) Then
                ' Binds the delegate to this operation's private completion handler.
                Me.fensavo_save_log_book_2_3_KOperationCompleted = AddressOf Me.Onfensavo_save_log_book_2_3_KOperationCompleted
            End If
            ' The array must stay in step with the blocking method; InvokeAsync maps it onto that
            ' method's parameters by position.
            Me.InvokeAsync("fensavo_save_log_book_2_3_K", New Object() {company_id, company_key, create_new, machine_id, department, status, other_equipment, category, tool, employee, location, location_detail, problem_description, resolution_description, transaction_link, latest_update_by, priority, planned_start_time, file_path, log_order_no, create_emp}, Me.fensavo_save_log_book_2_3_KOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class when the request finishes, fails or is cancelled.
        ''' </summary>
        Private Sub Onfensavo_save_log_book_2_3_KOperationCompleted(ByVal arg As Object)
            ' When nothing is subscribed, the completion, including any error, goes unreported.
            If (Not (Me.fensavo_save_log_book_2_3_KCompletedEvent) Is Nothing) Then
                ' The Object argument is the InvokeCompletedEventArgs supplied by InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed event with this proxy as sender.
                RaiseEvent fensavo_save_log_book_2_3_KCompleted(Me, New fensavo_save_log_book_2_3_KCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parameter list identical to fensavo_save_log_book_2_3_K. Only the action URI and wrapper
        ''' element name differ, so any difference in behaviour comes from the server, and the two
        ''' cannot be told apart by their arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_log_book_2_3_L", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_log_book_2_3_L(ByVal company_id As String, ByVal company_key As String, ByVal create_new As Boolean, ByVal machine_id As String, ByVal department As String, ByVal status As String, ByVal other_equipment As String, ByVal category As String, ByVal tool As String, ByVal employee As String, ByVal location As String, ByVal location_detail As String, ByVal problem_description As String, ByVal resolution_description As String, ByVal transaction_link As String, ByVal latest_update_by As String, ByVal priority As Integer, ByVal planned_start_time As System.DateTime, ByVal file_path As String, ByVal log_order_no As Integer, ByVal create_emp As String) As System.Data.DataSet
            ' Twenty-one arguments in the same order as fensavo_save_log_book_2_3_K.
            Dim results() As Object = Me.Invoke("fensavo_save_log_book_2_3_L", New Object() {company_id, company_key, create_new, machine_id, department, status, other_equipment, category, tool, employee, location, location_detail, problem_description, resolution_description, transaction_link, latest_update_by, priority, planned_start_time, file_path, log_order_no, create_emp})
            ' The reply is cast to DataSet from index 0, as in the other log book saves.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Argument list must stay identical to fensavo_save_log_book_2_3_L.
        ''' </summary>
        Public Function Beginfensavo_save_log_book_2_3_L(ByVal company_id As String, ByVal company_key As String, ByVal create_new As Boolean, ByVal machine_id As String, ByVal department As String, ByVal status As String, ByVal other_equipment As String, ByVal category As String, ByVal tool As String, ByVal employee As String, ByVal location As String, ByVal location_detail As String, ByVal problem_description As String, ByVal resolution_description As String, ByVal transaction_link As String, ByVal latest_update_by As String, ByVal priority As Integer, ByVal planned_start_time As System.DateTime, ByVal file_path As String, ByVal log_order_no As Integer, ByVal create_emp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the twenty-one values under the _2_3_L name. Only this string and the
            ' attribute differ from the _2_3_K Begin call.
            Return Me.BeginInvoke("fensavo_save_log_book_2_3_L", New Object() {company_id, company_key, create_new, machine_id, department, status, other_equipment, category, tool, employee, location, location_detail, problem_description, resolution_description, transaction_link, latest_update_by, priority, planned_start_time, file_path, log_order_no, create_emp}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with Beginfensavo_save_log_book_2_3_L. Errors from the request are thrown here,
        ''' not passed to the callback.
        ''' </summary>
        Public Function Endfensavo_save_log_book_2_3_L(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' The array layout matches that of Invoke.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the DataSet at index 0, or Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Uses Nothing for userState.
        ''' </summary>
        Public Overloads Sub fensavo_save_log_book_2_3_LAsync(ByVal company_id As String, ByVal company_key As String, ByVal create_new As Boolean, ByVal machine_id As String, ByVal department As String, ByVal status As String, ByVal other_equipment As String, ByVal category As String, ByVal tool As String, ByVal employee As String, ByVal location As String, ByVal location_detail As String, ByVal problem_description As String, ByVal resolution_description As String, ByVal transaction_link As String, ByVal latest_update_by As String, ByVal priority As Integer, ByVal planned_start_time As System.DateTime, ByVal file_path As String, ByVal log_order_no As Integer, ByVal create_emp As String)
            ' Forwards to the full overload, which holds the delegate setup.
            Me.fensavo_save_log_book_2_3_LAsync(company_id, company_key, create_new, machine_id, department, status, other_equipment, category, tool, employee, location, location_detail, problem_description, resolution_description, transaction_link, latest_update_by, priority, planned_start_time, file_path, log_order_no, create_emp, Nothing)
        End Sub
        
        ''' <summary>
        ''' The event-based form under the _2_3_L name. Completion is raised as
        ''' fensavo_save_log_book_2_3_LCompleted, a separate event from the _2_3_K one.
        ''' </summary>
        Public Overloads Sub fensavo_save_log_book_2_3_LAsync(ByVal company_id As String, ByVal company_key As String, ByVal create_new As Boolean, ByVal machine_id As String, ByVal department As String, ByVal status As String, ByVal other_equipment As String, ByVal category As String, ByVal tool As String, ByVal employee As String, ByVal location As String, ByVal location_detail As String, ByVal problem_description As String, ByVal resolution_description As String, ByVal transaction_link As String, ByVal latest_update_by As String, ByVal priority As Integer, ByVal planned_start_time As System.DateTime, ByVal file_path As String, ByVal log_order_no As Integer, ByVal create_emp As String, ByVal userState As Object)
            ' Creates the delegate for this operation on the first call and keeps it for reuse.
            If (Me.fensavo_save_log_book_2_3_LOperationCompleted Is Nothing) Then
                ' Binds it to Onfensavo_save_log_book_2_3_LOperationCompleted.
                Me.fensavo_save_log_book_2_3_LOperationCompleted = AddressOf Me.Onfensavo_save_log_book_2_3_LOperationCompleted
            End If
            ' The twenty-one values follow the blocking method's parameter order, then the
            ' delegate and userState.
            Me.InvokeAsync("fensavo_save_log_book_2_3_L", New Object() {company_id, company_key, create_new, machine_id, department, status, other_equipment, category, tool, employee, location, location_detail, problem_description, resolution_description, transaction_link, latest_update_by, priority, planned_start_time, file_path, log_order_no, create_emp}, Me.fensavo_save_log_book_2_3_LOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the _2_3_L operation.
        ''' </summary>
        Private Sub Onfensavo_save_log_book_2_3_LOperationCompleted(ByVal arg As Object)
            ' When nobody is subscribed, the result and any error are not reported anywhere.
            If (Not (Me.fensavo_save_log_book_2_3_LCompletedEvent) Is Nothing) Then
                ' Casts the Object argument back to the base class's completion type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed event, passing the four completion values through as they are.
                RaiseEvent fensavo_save_log_book_2_3_LCompleted(Me, New fensavo_save_log_book_2_3_LCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds order_type and the_color after create_emp, both as strings; the other twenty-one
        ''' fields keep the order of fensavo_save_log_book_2_3_K.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_log_book_2_4_B", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_log_book_2_4_B(ByVal company_id As String, ByVal company_key As String, ByVal create_new As Boolean, ByVal machine_id As String, ByVal department As String, ByVal status As String, ByVal other_equipment As String, ByVal category As String, ByVal tool As String, ByVal employee As String, ByVal location As String, ByVal location_detail As String, ByVal problem_description As String, ByVal resolution_description As String, ByVal transaction_link As String, ByVal latest_update_by As String, ByVal priority As Integer, ByVal planned_start_time As System.DateTime, ByVal file_path As String, ByVal log_order_no As Integer, ByVal create_emp As String, ByVal order_type As String, ByVal the_color As String) As System.Data.DataSet
            ' Twenty-three elements; order_type sits at index 21 and the_color at index 22. Both
            ' are strings, so a Nothing value is left out of the request rather than sent empty.
            Dim results() As Object = Me.Invoke("fensavo_save_log_book_2_4_B", New Object() {company_id, company_key, create_new, machine_id, department, status, other_equipment, category, tool, employee, location, location_detail, problem_description, resolution_description, transaction_link, latest_update_by, priority, planned_start_time, file_path, log_order_no, create_emp, order_type, the_color})
            ' The DataSet comes from index 0, the same as in the other log book saves.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Argument list must stay identical to fensavo_save_log_book_2_4_B.
        ''' </summary>
        Public Function Beginfensavo_save_log_book_2_4_B(ByVal company_id As String, ByVal company_key As String, ByVal create_new As Boolean, ByVal machine_id As String, ByVal department As String, ByVal status As String, ByVal other_equipment As String, ByVal category As String, ByVal tool As String, ByVal employee As String, ByVal location As String, ByVal location_detail As String, ByVal problem_description As String, ByVal resolution_description As String, ByVal transaction_link As String, ByVal latest_update_by As String, ByVal priority As Integer, ByVal planned_start_time As System.DateTime, ByVal file_path As String, ByVal log_order_no As Integer, ByVal create_emp As String, ByVal order_type As String, ByVal the_color As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The same twenty-three values in the same positions, followed by callback and
            ' asyncState.
            Return Me.BeginInvoke("fensavo_save_log_book_2_4_B", New Object() {company_id, company_key, create_new, machine_id, department, status, other_equipment, category, tool, employee, location, location_detail, problem_description, resolution_description, transaction_link, latest_update_by, priority, planned_start_time, file_path, log_order_no, create_emp, order_type, the_color}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult from Beginfensavo_save_log_book_2_4_B and rethrows any fault from
        ''' the request.
        ''' </summary>
        Public Function Endfensavo_save_log_book_2_4_B(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' The result array has the same layout as the one from Invoke.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts index 0 to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so concurrent calls through this overload cannot be told
        ''' apart by UserState.
        ''' </summary>
        Public Overloads Sub fensavo_save_log_book_2_4_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal create_new As Boolean, ByVal machine_id As String, ByVal department As String, ByVal status As String, ByVal other_equipment As String, ByVal category As String, ByVal tool As String, ByVal employee As String, ByVal location As String, ByVal location_detail As String, ByVal problem_description As String, ByVal resolution_description As String, ByVal transaction_link As String, ByVal latest_update_by As String, ByVal priority As Integer, ByVal planned_start_time As System.DateTime, ByVal file_path As String, ByVal log_order_no As Integer, ByVal create_emp As String, ByVal order_type As String, ByVal the_color As String)
            ' Forwards all twenty-three values in order to the full overload.
            Me.fensavo_save_log_book_2_4_BAsync(company_id, company_key, create_new, machine_id, department, status, other_equipment, category, tool, employee, location, location_detail, problem_description, resolution_description, transaction_link, latest_update_by, priority, planned_start_time, file_path, log_order_no, create_emp, order_type, the_color, Nothing)
        End Sub
        
        ''' <summary>
        ''' The event-based form. The DataSet arrives through fensavo_save_log_book_2_4_BCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_save_log_book_2_4_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal create_new As Boolean, ByVal machine_id As String, ByVal department As String, ByVal status As String, ByVal other_equipment As String, ByVal category As String, ByVal tool As String, ByVal employee As String, ByVal location As String, ByVal location_detail As String, ByVal problem_description As String, ByVal resolution_description As String, ByVal transaction_link As String, ByVal latest_update_by As String, ByVal priority As Integer, ByVal planned_start_time As System.DateTime, ByVal file_path As String, ByVal log_order_no As Integer, ByVal create_emp As String, ByVal order_type As String, ByVal the_color As String, ByVal userState As Object)
            ' The delegate field is filled on the first call and reused for every later call on
            ' this instance.
            If (Me.fensavo_save_log_book_2_4_BOperationCompleted Is Nothing) Then
                ' Binds the delegate to this operation's completion handler.
                Me.fensavo_save_log_book_2_4_BOperationCompleted = AddressOf Me.Onfensavo_save_log_book_2_4_BOperationCompleted
            End If
            ' The array must keep the blocking method's order; a non-Nothing userState must be
            ' unique among calls still pending on this instance.
            Me.InvokeAsync("fensavo_save_log_book_2_4_B", New Object() {company_id, company_key, create_new, machine_id, department, status, other_equipment, category, tool, employee, location, location_detail, problem_description, resolution_description, transaction_link, latest_update_by, priority, planned_start_time, file_path, log_order_no, create_emp, order_type, the_color}, Me.fensavo_save_log_book_2_4_BOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called once per finished, failed or cancelled request of this operation.
        ''' </summary>
        Private Sub Onfensavo_save_log_book_2_4_BOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the outcome, including any error, is discarded.
            If (Not (Me.fensavo_save_log_book_2_4_BCompletedEvent) Is Nothing) Then
                ' The Object argument is the InvokeCompletedEventArgs supplied by InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed event with the four completion values, using this proxy as
                ' sender.
                RaiseEvent fensavo_save_log_book_2_4_BCompleted(Me, New fensavo_save_log_book_2_4_BCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
