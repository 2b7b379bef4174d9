' Exposes a set of remote SOAP operations as ordinary methods on a client proxy: updating machine
' stop reasons, resetting card statistics, reading and setting planned cycle times, fetching np
' status, colour and overview data, reading rolling production quantities, and starting or listing
' assembly parts. Each operation comes in three shapes that share one wire definition: a blocking
' call, a Begin/End pair built on IAsyncResult, and an event-based Async method whose completion
' is raised as an event. Every shape hands an object array to the base protocol class, and the
' order of that array must match the parameter list of the attributed blocking method, because the
' base class looks up serialization metadata by operation name. Every operation sends company_id
' and company_key as its first two arguments. The event path keeps a completion delegate per
' operation, created on the first Async call and reused afterwards.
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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_stopreason_at_machine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_stopreason_at_machine(ByVal company_id As String, ByVal company_key As String, ByVal strSelected_machine As String, ByVal strSelected_stop_codes() As String) As String
            ' Invoke serializes the four arguments as a wrapped literal request, posts it to the
            ' proxy's Url and blocks until the reply arrives. It returns an object array whose
            ' first element is the operation's return value, and it throws on a SOAP fault or
            ' transport failure instead of returning.
            Dim results() As Object = Me.Invoke("fensavo_update_stopreason_at_machine", New Object() {company_id, company_key, strSelected_machine, strSelected_stop_codes})
            ' results(0) holds the deserialized return element, and CType only unboxes it to
            ' String, so the caller gets the server's text with no parsing or validation here.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_stopreason_at_machine(ByVal company_id As String, ByVal company_key As String, ByVal strSelected_machine As String, ByVal strSelected_stop_codes() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking and returns at once. The callback, if
            ' given, runs when the reply arrives, and asyncState is handed back through the
            ' IAsyncResult. The array order must match the blocking method, because the metadata
            ' is found by the operation name.
            Return Me.BeginInvoke("fensavo_update_stopreason_at_machine", New Object() {company_id, company_key, strSelected_machine, strSelected_stop_codes}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_stopreason_at_machine(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke waits if the call is still running and rethrows any error from the
            ' request, so this is where failures on the Begin path surface. Pass only the
            ' IAsyncResult returned by the matching Begin method on this same proxy instance.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_stopreason_at_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal strSelected_machine As String, ByVal strSelected_stop_codes() As String)
            ' Forwards with a userState of Nothing. The completion event's UserState is then
            ' Nothing, and CancelAsync cannot single out this particular call.
            Me.fensavo_update_stopreason_at_machineAsync(company_id, company_key, strSelected_machine, strSelected_stop_codes, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_stopreason_at_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal strSelected_machine As String, ByVal strSelected_stop_codes() As String, ByVal userState As Object)
            ' The completion delegate is built once per proxy instance and then reused, so all
            ' later calls of this operation share the same handler delegate.
            If (Me.fensavo_update_stopreason_at_machineOperationCompleted Is Nothing) Then
                Me.fensavo_update_stopreason_at_machineOperationCompleted = AddressOf Me.Onfensavo_update_stopreason_at_machineOperationCompleted
            End If
            ' InvokeAsync returns immediately. When the exchange ends, whether it succeeded,
            ' failed or was cancelled, the base class calls the stored delegate with an
            ' InvokeCompletedEventArgs. That call is posted through the synchronization context
            ' captured here, so a call started on a UI thread completes on that thread.
            Me.InvokeAsync("fensavo_update_stopreason_at_machine", New Object() {company_id, company_key, strSelected_machine, strSelected_stop_codes}, Me.fensavo_update_stopreason_at_machineOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the base-class callback to the typed public event. arg is typed Object only
        ''' because the callback delegate signature requires it.
        ''' </summary>
        Private Sub Onfensavo_update_stopreason_at_machineOperationCompleted(ByVal arg As Object)
            ' The compiler-generated backing field of the event is tested so that the event is
            ' raised only when at least one handler is attached. With no handler, the result and
            ' any Error are dropped without notice.
            If (Not (Me.fensavo_update_stopreason_at_machineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on as received into the typed
                ' event args. A failure travels in Error and is not thrown as an exception here.
                RaiseEvent fensavo_update_stopreason_at_machineCompleted(Me, New fensavo_update_stopreason_at_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_reset_create_card_statistics", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_reset_create_card_statistics(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As String
            ' Sends card_no with the company credentials and blocks for the reply. The
            ' three-element order here is also the order the Begin and Async variants below must
            ' use.
            Dim results() As Object = Me.Invoke("fensavo_reset_create_card_statistics", New Object() {company_id, company_key, card_no})
            ' The reply is returned as a String without interpretation. Any distinction between
            ' success and failure text is left to the caller.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_reset_create_card_statistics(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Builds the identical three-argument request and returns an IAsyncResult. That result
            ' must later be passed to the End method to obtain the string.
            Return Me.BeginInvoke("fensavo_reset_create_card_statistics", New Object() {company_id, company_key, card_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_reset_create_card_statistics(ByVal asyncResult As System.IAsyncResult) As String
            ' Blocks until the request begun above finishes, then unwraps the single string
            ' result. An exception raised during the call is thrown from this line.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_reset_create_card_statisticsAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
            ' Convenience overload that fixes userState at Nothing. It is otherwise identical to
            ' the overload below.
            Me.fensavo_reset_create_card_statisticsAsync(company_id, company_key, card_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_reset_create_card_statisticsAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
            ' Lazy set-up: the first Async call stores the handler delegate, and later calls skip
            ' the assignment.
            If (Me.fensavo_reset_create_card_statisticsOperationCompleted Is Nothing) Then
                Me.fensavo_reset_create_card_statisticsOperationCompleted = AddressOf Me.Onfensavo_reset_create_card_statisticsOperationCompleted
            End If
            ' Completion, error and cancellation all arrive through the stored delegate, never as
            ' a return value from this Sub.
            Me.InvokeAsync("fensavo_reset_create_card_statistics", New Object() {company_id, company_key, card_no}, Me.fensavo_reset_create_card_statisticsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_reset_create_card_statisticsOperationCompleted(ByVal arg As Object)
            ' Raising is skipped when no subscriber exists, so an Async call made before any
            ' handler is attached loses its outcome.
            If (Not (Me.fensavo_reset_create_card_statisticsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw result array in the operation-specific event args that subscribers
                ' receive.
                RaiseEvent fensavo_reset_create_card_statisticsCompleted(Me, New fensavo_reset_create_card_statisticsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_planned_cycle_time_for_started_orde"& _ 
            "r", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_planned_cycle_time_for_started_order(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As Double
            ' Requests a numeric value for the given machine_id. The request has the same layout
            ' as the other three-argument operations, but the reply element is deserialized as a
            ' Double.
            Dim results() As Object = Me.Invoke("fensavo_get_planned_cycle_time_for_started_order", New Object() {company_id, company_key, machine_id})
            ' CType unboxes the Double produced by the serializer. A reply that cannot be read as
            ' a double fails inside Invoke, before this line runs.
            Return CType(results(0),Double)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_planned_cycle_time_for_started_order(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking form of the same request. Pair it with the End method below, which
            ' returns the Double.
            Return Me.BeginInvoke("fensavo_get_planned_cycle_time_for_started_order", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_planned_cycle_time_for_started_order(ByVal asyncResult As System.IAsyncResult) As Double
            ' Rethrows any failure from the asynchronous exchange, then unboxes results(0) to
            ' Double in the same way as the blocking version.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Double)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_planned_cycle_time_for_started_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' Delegates to the userState overload with Nothing, so completions of concurrent calls
            ' of this operation cannot be told apart by state.
            Me.fensavo_get_planned_cycle_time_for_started_orderAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_planned_cycle_time_for_started_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' Assigns the shared completion delegate only once, on first use by this proxy
            ' instance.
            If (Me.fensavo_get_planned_cycle_time_for_started_orderOperationCompleted Is Nothing) Then
                Me.fensavo_get_planned_cycle_time_for_started_orderOperationCompleted = AddressOf Me.Onfensavo_get_planned_cycle_time_for_started_orderOperationCompleted
            End If
            ' Sends machine_id as the third element. The Double result reaches subscribers only
            ' through the completion event.
            Me.InvokeAsync("fensavo_get_planned_cycle_time_for_started_order", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_planned_cycle_time_for_started_orderOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_planned_cycle_time_for_started_orderOperationCompleted(ByVal arg As Object)
            ' Checks the event's backing field so that RaiseEvent runs only when a handler exists.
            If (Not (Me.fensavo_get_planned_cycle_time_for_started_orderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers read the Double through the typed event args built from
                ' invokeArgs.Results.
                RaiseEvent fensavo_get_planned_cycle_time_for_started_orderCompleted(Me, New fensavo_get_planned_cycle_time_for_started_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_set_plan_cycle_time_for_started_card_"& _ 
            "no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_set_plan_cycle_time_for_started_card_no(ByVal company_id As String, ByVal company_key As String, ByVal dblPlan_cycle_time As Double, ByVal machine_id As String) As Boolean
            ' The Double sits in the third slot, before machine_id, matching this method's
            ' signature. The base class serializes each element against the parameter at the same
            ' index, so the positions must not be swapped.
            Dim results() As Object = Me.Invoke("fensavo_set_plan_cycle_time_for_started_card_no", New Object() {company_id, company_key, dblPlan_cycle_time, machine_id})
            ' The Boolean reply is unboxed as is. A False answer arrives as a normal return and
            ' not as an exception, so callers must check it.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_set_plan_cycle_time_for_started_card_no(ByVal company_id As String, ByVal company_key As String, ByVal dblPlan_cycle_time As Double, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same four-element array in the same order as the blocking call, followed by the
            ' callback and state.
            Return Me.BeginInvoke("fensavo_set_plan_cycle_time_for_started_card_no", New Object() {company_id, company_key, dblPlan_cycle_time, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_set_plan_cycle_time_for_started_card_no(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Unwraps the Boolean after EndInvoke. Any SOAP or transport failure is rethrown here
            ' rather than returned as False.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_set_plan_cycle_time_for_started_card_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal dblPlan_cycle_time As Double, ByVal machine_id As String)
            ' Supplies Nothing as userState and otherwise forwards every argument unchanged.
            Me.fensavo_set_plan_cycle_time_for_started_card_noAsync(company_id, company_key, dblPlan_cycle_time, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_set_plan_cycle_time_for_started_card_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal dblPlan_cycle_time As Double, ByVal machine_id As String, ByVal userState As Object)
            ' The delegate field stays set after the first call, so the method group is not
            ' rebound on each request.
            If (Me.fensavo_set_plan_cycle_time_for_started_card_noOperationCompleted Is Nothing) Then
                Me.fensavo_set_plan_cycle_time_for_started_card_noOperationCompleted = AddressOf Me.Onfensavo_set_plan_cycle_time_for_started_card_noOperationCompleted
            End If
            ' Fire-and-forget from the caller's view: the Boolean outcome is delivered later
            ' through the completion event.
            Me.InvokeAsync("fensavo_set_plan_cycle_time_for_started_card_no", New Object() {company_id, company_key, dblPlan_cycle_time, machine_id}, Me.fensavo_set_plan_cycle_time_for_started_card_noOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_set_plan_cycle_time_for_started_card_noOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the Boolean result and any error are discarded.
            If (Not (Me.fensavo_set_plan_cycle_time_for_started_card_noCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are forwarded so a subscriber can tell failure
                ' and cancellation apart from a False result.
                RaiseEvent fensavo_set_plan_cycle_time_for_started_card_noCompleted(Me, New fensavo_set_plan_cycle_time_for_started_card_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_attention_get_np_overview_data", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_attention_get_np_overview_data(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_list As String) As System.Data.DataSet
            ' strMachine_list is a single String, so any set of machines must already be combined
            ' into one value by the caller. This proxy neither splits nor formats it.
            Dim results() As Object = Me.Invoke("fensavo_attention_get_np_overview_data", New Object() {company_id, company_key, strMachine_list})
            ' The reply is deserialized into a DataSet with whatever tables and schema the server
            ' returns. This line only casts it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_attention_get_np_overview_data(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_list As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the same overview request and returns the IAsyncResult at once. The DataSet
            ' is obtained from the End method.
            Return Me.BeginInvoke("fensavo_attention_get_np_overview_data", New Object() {company_id, company_key, strMachine_list}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_attention_get_np_overview_data(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for completion, rethrows errors, and casts the first result to DataSet,
            ' exactly as the blocking method does.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_attention_get_np_overview_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_list As String)
            ' Shorthand overload with userState set to Nothing.
            Me.fensavo_attention_get_np_overview_dataAsync(company_id, company_key, strMachine_list, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_attention_get_np_overview_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_list As String, ByVal userState As Object)
            ' Binds the completion handler once. Later calls reuse the same delegate.
            If (Me.fensavo_attention_get_np_overview_dataOperationCompleted Is Nothing) Then
                Me.fensavo_attention_get_np_overview_dataOperationCompleted = AddressOf Me.Onfensavo_attention_get_np_overview_dataOperationCompleted
            End If
            ' Starts the exchange in the background with the machine list as the only
            ' operation-specific argument.
            Me.InvokeAsync("fensavo_attention_get_np_overview_data", New Object() {company_id, company_key, strMachine_list}, Me.fensavo_attention_get_np_overview_dataOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_attention_get_np_overview_dataOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is subscribed, so the returned DataSet is then never
            ' seen by anyone.
            If (Not (Me.fensavo_attention_get_np_overview_dataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet reaches subscribers inside the typed event args built from
                ' invokeArgs.Results.
                RaiseEvent fensavo_attention_get_np_overview_dataCompleted(Me, New fensavo_attention_get_np_overview_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_rolling_24_hours_prod_qty", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_rolling_24_hours_prod_qty(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only the company credentials are sent. The request carries no machine or time
            ' window, so whatever period the result covers is decided by the server.
            Dim results() As Object = Me.Invoke("fensavo_get_rolling_24_hours_prod_qty", New Object() {company_id, company_key})
            ' Casts the deserialized reply to DataSet. No tables or rows are checked here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_rolling_24_hours_prod_qty(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Two-element argument array followed by the callback and state. The order again
            ' mirrors the blocking method.
            Return Me.BeginInvoke("fensavo_get_rolling_24_hours_prod_qty", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_rolling_24_hours_prod_qty(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Completes the asynchronous call and returns its DataSet. Errors from the exchange
            ' are thrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_rolling_24_hours_prod_qtyAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with userState Nothing to the overload that does the work.
            Me.fensavo_get_rolling_24_hours_prod_qtyAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_rolling_24_hours_prod_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Creates the completion delegate on the first Async call for this instance.
            If (Me.fensavo_get_rolling_24_hours_prod_qtyOperationCompleted Is Nothing) Then
                Me.fensavo_get_rolling_24_hours_prod_qtyOperationCompleted = AddressOf Me.Onfensavo_get_rolling_24_hours_prod_qtyOperationCompleted
            End If
            ' Starts the two-argument request. Its result comes back only through the completion
            ' event.
            Me.InvokeAsync("fensavo_get_rolling_24_hours_prod_qty", New Object() {company_id, company_key}, Me.fensavo_get_rolling_24_hours_prod_qtyOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_rolling_24_hours_prod_qtyOperationCompleted(ByVal arg As Object)
            ' The backing field of the event is Nothing until a handler is added, and then the
            ' event is not raised.
            If (Not (Me.fensavo_get_rolling_24_hours_prod_qtyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw results, error flag data and user state into the typed event args
                ' for subscribers.
                RaiseEvent fensavo_get_rolling_24_hours_prod_qtyCompleted(Me, New fensavo_get_rolling_24_hours_prod_qtyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_np_status", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_np_status(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Same two-credential request shape as the rolling-quantity call, but under a
            ' different operation name and SOAP action, returning a DataSet.
            Dim results() As Object = Me.Invoke("fensavo_get_np_status", New Object() {company_id, company_key})
            ' Returns the deserialized DataSet unchanged.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_np_status(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the status request asynchronously. The caller must later pass the returned
            ' IAsyncResult to the End method.
            Return Me.BeginInvoke("fensavo_get_np_status", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_np_status(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the status request completes and surfaces any failure as an exception.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_np_statusAsync(ByVal company_id As String, ByVal company_key As String)
            ' Uses Nothing as userState, which is also what subscribers then see in UserState.
            Me.fensavo_get_np_statusAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_np_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' One-time binding of the completion handler for this operation.
            If (Me.fensavo_get_np_statusOperationCompleted Is Nothing) Then
                Me.fensavo_get_np_statusOperationCompleted = AddressOf Me.Onfensavo_get_np_statusOperationCompleted
            End If
            ' Queues the request in the background. The completion event carries the DataSet or
            ' the error.
            Me.InvokeAsync("fensavo_get_np_status", New Object() {company_id, company_key}, Me.fensavo_get_np_statusOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_np_statusOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler has been attached to it.
            If (Not (Me.fensavo_get_np_statusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the status event args from the completed invocation's fields.
                RaiseEvent fensavo_get_np_statusCompleted(Me, New fensavo_get_np_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_np_color", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_np_color(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String) As String
            ' Returns a single String for one machine. The value passes through untouched, with no
            ' mapping on this side.
            Dim results() As Object = Me.Invoke("fensavo_get_np_color", New Object() {company_id, company_key, strMachine_id})
            ' Unboxes the String reply without inspecting it.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_np_color(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking request for the same machine value. Pair it with the End method to read
            ' the string.
            Return Me.BeginInvoke("fensavo_get_np_color", New Object() {company_id, company_key, strMachine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_np_color(ByVal asyncResult As System.IAsyncResult) As String
            ' Finishes the call, rethrowing any error, and then returns the string.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_np_colorAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String)
            ' Forwards with userState Nothing.
            Me.fensavo_get_np_colorAsync(company_id, company_key, strMachine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_np_colorAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal userState As Object)
            ' Stores the handler delegate only if it has not been created yet.
            If (Me.fensavo_get_np_colorOperationCompleted Is Nothing) Then
                Me.fensavo_get_np_colorOperationCompleted = AddressOf Me.Onfensavo_get_np_colorOperationCompleted
            End If
            ' Sends strMachine_id as the third element and returns before the reply arrives.
            Me.InvokeAsync("fensavo_get_np_color", New Object() {company_id, company_key, strMachine_id}, Me.fensavo_get_np_colorOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_np_colorOperationCompleted(ByVal arg As Object)
            ' No handler means no event, and the string result is dropped.
            If (Not (Me.fensavo_get_np_colorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers obtain the string from the typed event args built here.
                RaiseEvent fensavo_get_np_colorCompleted(Me, New fensavo_get_np_colorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_start_assembly_parts", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_start_assembly_parts(ByVal company_id As String, ByVal company_key As String, ByVal part_no As Integer, ByVal planned_cycles As Integer, ByVal username As String, ByVal order_no As String) As System.Data.DataSet
            ' Six arguments in fixed order: two credentials, then part_no and planned_cycles as
            ' Integers, then username and order_no. The serializer writes each element by its
            ' index, so the array must follow the signature exactly.
            Dim results() As Object = Me.Invoke("fensavo_start_assembly_parts", New Object() {company_id, company_key, part_no, planned_cycles, username, order_no})
            ' The server's DataSet reply is cast and returned. No rows are checked on this side.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_start_assembly_parts(ByVal company_id As String, ByVal company_key As String, ByVal part_no As Integer, ByVal planned_cycles As Integer, ByVal username As String, ByVal order_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same six-element array, plus callback and state, for the non-blocking start.
            Return Me.BeginInvoke("fensavo_start_assembly_parts", New Object() {company_id, company_key, part_no, planned_cycles, username, order_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_start_assembly_parts(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Completes the start request and returns its DataSet, rethrowing any error raised
            ' during the exchange.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_start_assembly_partsAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As Integer, ByVal planned_cycles As Integer, ByVal username As String, ByVal order_no As String)
            ' Forwards all six values with userState Nothing.
            Me.fensavo_start_assembly_partsAsync(company_id, company_key, part_no, planned_cycles, username, order_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_start_assembly_partsAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As Integer, ByVal planned_cycles As Integer, ByVal username As String, ByVal order_no As String, ByVal userState As Object)
            ' Lazily binds the completion handler so repeated starts share one delegate.
            If (Me.fensavo_start_assembly_partsOperationCompleted Is Nothing) Then
                Me.fensavo_start_assembly_partsOperationCompleted = AddressOf Me.Onfensavo_start_assembly_partsOperationCompleted
            End If
            ' Sends the six-argument start request in the background. The result arrives only
            ' through the completion event.
            Me.InvokeAsync("fensavo_start_assembly_parts", New Object() {company_id, company_key, part_no, planned_cycles, username, order_no}, Me.fensavo_start_assembly_partsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_start_assembly_partsOperationCompleted(ByVal arg As Object)
            ' Raising is skipped when nobody has subscribed to the completion event.
            If (Not (Me.fensavo_start_assembly_partsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Packs the completed invocation's data into typed event args for subscribers.
                RaiseEvent fensavo_start_assembly_partsCompleted(Me, New fensavo_start_assembly_partsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_start_assembly_parts_3_0_S", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_start_assembly_parts_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal part_no As Integer, ByVal planned_cycles As Integer, ByVal username As String, ByVal order_no As String) As System.Data.DataSet
            ' Takes the same arguments as fensavo_start_assembly_parts but uses a separate
            ' operation name and SOAP action. The two are distinct service methods and are not
            ' interchangeable from this side.
            Dim results() As Object = Me.Invoke("fensavo_start_assembly_parts_3_0_S", New Object() {company_id, company_key, part_no, planned_cycles, username, order_no})
            ' Casts the reply to DataSet with no checks. Its shape is whatever this operation name
            ' returns on the server.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_start_assembly_parts_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal part_no As Integer, ByVal planned_cycles As Integer, ByVal username As String, ByVal order_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start under the same operation name, using the identical argument
            ' order.
            Return Me.BeginInvoke("fensavo_start_assembly_parts_3_0_S", New Object() {company_id, company_key, part_no, planned_cycles, username, order_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_start_assembly_parts_3_0_S(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Ends the call and returns the DataSet. Any failure is thrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_start_assembly_parts_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As Integer, ByVal planned_cycles As Integer, ByVal username As String, ByVal order_no As String)
            ' Shorthand overload that supplies Nothing as userState.
            Me.fensavo_start_assembly_parts_3_0_SAsync(company_id, company_key, part_no, planned_cycles, username, order_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_start_assembly_parts_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As Integer, ByVal planned_cycles As Integer, ByVal username As String, ByVal order_no As String, ByVal userState As Object)
            ' The delegate field for this operation is separate from the one used by the plain
            ' start operation above.
            If (Me.fensavo_start_assembly_parts_3_0_SOperationCompleted Is Nothing) Then
                Me.fensavo_start_assembly_parts_3_0_SOperationCompleted = AddressOf Me.Onfensavo_start_assembly_parts_3_0_SOperationCompleted
            End If
            ' Queues the request. Completion is reported only through this operation's own event.
            Me.InvokeAsync("fensavo_start_assembly_parts_3_0_S", New Object() {company_id, company_key, part_no, planned_cycles, username, order_no}, Me.fensavo_start_assembly_parts_3_0_SOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_start_assembly_parts_3_0_SOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the outcome of this start is dropped.
            If (Not (Me.fensavo_start_assembly_parts_3_0_SCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed completion event with the results, error, cancellation flag and
                ' state.
                RaiseEvent fensavo_start_assembly_parts_3_0_SCompleted(Me, New fensavo_start_assembly_parts_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_assembly_started_orders", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_assembly_started_orders(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal include_finished As Boolean) As System.Data.DataSet
            ' include_finished goes as the fourth element and is serialized as a Boolean, so the
            ' server always receives an explicit True or False.
            Dim results() As Object = Me.Invoke("fensavo_get_assembly_started_orders", New Object() {company_id, company_key, machine_id, include_finished})
            ' Returns the DataSet exactly as deserialized.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_assembly_started_orders(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal include_finished As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the orders query with the same four arguments and returns the IAsyncResult
            ' immediately.
            Return Me.BeginInvoke("fensavo_get_assembly_started_orders", New Object() {company_id, company_key, machine_id, include_finished}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_assembly_started_orders(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the orders query, rethrows any error, and casts the result to DataSet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_assembly_started_ordersAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal include_finished As Boolean)
            ' Forwards all four arguments with userState Nothing to the overload that starts the
            ' background call.
            Me.fensavo_get_assembly_started_ordersAsync(company_id, company_key, machine_id, include_finished, Nothing)
        End Sub
        
    End Class
    
End Namespace
