' Client-side SOAP proxy operations on the partial Service1 class, mostly planning-monitor,
' part-planning and machine-stop calls. Each remote operation appears up to three ways: a blocking
' call through Invoke, a Begin/End pair built on IAsyncResult, and an event-based ...Async call
' whose result arrives through a ...Completed event. Every path packs the arguments into an object
' array in a fixed order that must match the remote operation's parameter order. The synchronous
' and End methods read element 0 of the returned array and cast it to String or DataSet. The
' event-based path uses one completion delegate per operation, created on first use and kept in a
' field of the instance, which wraps the base class's InvokeCompletedEventArgs in a typed args
' object before raising the event.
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
        Public Overloads Sub fensavo_get_Margin_Intervals_MonitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The completion delegate is created only on the first event-based call and then kept
            ' in the field, so later calls reuse the same delegate instead of allocating one per
            ' request.
            If (Me.fensavo_get_Margin_Intervals_MonitorOperationCompleted Is Nothing) Then
                ' AddressOf binds to this instance's private handler; the base class later calls
                ' it with the completion data boxed as Object.
                Me.fensavo_get_Margin_Intervals_MonitorOperationCompleted = AddressOf Me.Onfensavo_get_Margin_Intervals_MonitorOperationCompleted
            End If
            ' The two values are sent in this order because the wrapped literal request writes
            ' them positionally under the operation element; InvokeAsync returns at once and the
            ' outcome reaches the handler through the delegate set above.
            Me.InvokeAsync("fensavo_get_Margin_Intervals_Monitor", New Object() {company_id, company_key}, Me.fensavo_get_Margin_Intervals_MonitorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the base class's untyped completion callback to the typed Completed event; it
        ''' runs once per finished, failed or cancelled request started by the event-based
        ''' overloads.
        ''' </summary>
        Private Sub Onfensavo_get_Margin_Intervals_MonitorOperationCompleted(ByVal arg As Object)
            ' Checks the hidden backing field that Visual Basic creates for the event; when no
            ' handler is attached, the result and any error are dropped without notice.
            If (Not (Me.fensavo_get_Margin_Intervals_MonitorCompletedEvent) Is Nothing) Then
                ' The argument that InvokeAsync hands to its callback is an
                ' InvokeCompletedEventArgs, so the cast is done without a type check.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are all copied so a handler can tell a
                ' fault or cancellation from a normal result and match it to the userState it
                ' supplied.
                RaiseEvent fensavo_get_Margin_Intervals_MonitorCompleted(Me, New fensavo_get_Margin_Intervals_MonitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_delete_Op_Planning_Monitor", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_Op_Planning_Monitor(ByVal company_id As String, ByVal company_key As String, ByVal strCardNo As String) As String
            ' Blocking call: Invoke serializes the three strings as the request body, waits for
            ' the response and returns its values as an array; a SOAP fault comes back as an
            ' exception thrown here rather than as a returned value.
            Dim results() As Object = Me.Invoke("fensavo_delete_Op_Planning_Monitor", New Object() {company_id, company_key, strCardNo})
            ' Element 0 holds the operation's return value; if the response carries no value, the
            ' cast yields Nothing and so does the function.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_delete_Op_Planning_Monitor(ByVal company_id As String, ByVal company_key As String, ByVal strCardNo As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking; callback and asyncState are passed through
            ' unchanged and the result must later be collected with the matching End method.
            Return Me.BeginInvoke("fensavo_delete_Op_Planning_Monitor", New Object() {company_id, company_key, strCardNo}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_delete_Op_Planning_Monitor(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke blocks until the request finishes if it has not yet, and rethrows any
            ' fault from the call, so errors in the Begin/End path first appear here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same extraction as the synchronous form: the string return value sits at index 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_Op_Planning_MonitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCardNo As String)
            ' Forwards with userState set to Nothing, so handlers see Nothing in UserState for
            ' requests started through this overload and cannot tell several of them apart by
            ' state.
            Me.fensavo_delete_Op_Planning_MonitorAsync(company_id, company_key, strCardNo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_Op_Planning_MonitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCardNo As String, ByVal userState As Object)
            ' Lazy creation of the delete operation's completion delegate, kept for every later
            ' call on this proxy instance.
            If (Me.fensavo_delete_Op_Planning_MonitorOperationCompleted Is Nothing) Then
                ' Points at the handler below, which turns the raw completion data into the delete
                ' operation's typed event.
                Me.fensavo_delete_Op_Planning_MonitorOperationCompleted = AddressOf Me.Onfensavo_delete_Op_Planning_MonitorOperationCompleted
            End If
            ' The argument array must repeat the order used by the synchronous and Begin forms
            ' above, or the server would receive the card number in the wrong parameter.
            Me.InvokeAsync("fensavo_delete_Op_Planning_Monitor", New Object() {company_id, company_key, strCardNo}, Me.fensavo_delete_Op_Planning_MonitorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the delete operation; it follows the same check-cast-raise
        ''' pattern as the other handlers in this class.
        ''' </summary>
        Private Sub Onfensavo_delete_Op_Planning_MonitorOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the handler does nothing, so a caller that needs the returned
            ' string or a possible error must attach to the event before starting the call.
            If (Not (Me.fensavo_delete_Op_Planning_MonitorCompletedEvent) Is Nothing) Then
                ' Unboxes the completion data supplied by the base class.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry the raw Results array; the string result is at index 0 of
                ' it, as in the synchronous form.
                RaiseEvent fensavo_delete_Op_Planning_MonitorCompleted(Me, New fensavo_delete_Op_Planning_MonitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_insert_Op_Planning_Monitor", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_insert_Op_Planning_Monitor(ByVal company_id As String, ByVal company_key As String, ByVal strCardNo As String, ByVal strMachineId As String, ByVal dtNewStartDate As Date) As String
            ' Five values are sent; dtNewStartDate is a Date and is boxed into the object array,
            ' then written by the protocol as an XML dateTime value in the request.
            Dim results() As Object = Me.Invoke("fensavo_insert_Op_Planning_Monitor", New Object() {company_id, company_key, strCardNo, strMachineId, dtNewStartDate})
            ' Returns the string at index 0, or Nothing if the response has no value.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_insert_Op_Planning_Monitor(ByVal company_id As String, ByVal company_key As String, ByVal strCardNo As String, ByVal strMachineId As String, ByVal dtNewStartDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same five-value array as the blocking call; keeping the order identical in all three
            ' paths is what keeps them equivalent.
            Return Me.BeginInvoke("fensavo_insert_Op_Planning_Monitor", New Object() {company_id, company_key, strCardNo, strMachineId, dtNewStartDate}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_insert_Op_Planning_Monitor(ByVal asyncResult As System.IAsyncResult) As String
            ' Collects the insert result and rethrows any fault raised during the request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The response's first element is cast to String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_insert_Op_Planning_MonitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCardNo As String, ByVal strMachineId As String, ByVal dtNewStartDate As Date)
            ' Convenience overload that supplies Nothing as userState and otherwise behaves like
            ' the six-argument form.
            Me.fensavo_insert_Op_Planning_MonitorAsync(company_id, company_key, strCardNo, strMachineId, dtNewStartDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_insert_Op_Planning_MonitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCardNo As String, ByVal strMachineId As String, ByVal dtNewStartDate As Date, ByVal userState As Object)
            ' The insert operation's delegate is created on first use, so no delegate exists until
            ' an event-based insert is started.
            If (Me.fensavo_insert_Op_Planning_MonitorOperationCompleted Is Nothing) Then
                ' Binds the field to this instance's insert completion handler.
                Me.fensavo_insert_Op_Planning_MonitorOperationCompleted = AddressOf Me.Onfensavo_insert_Op_Planning_MonitorOperationCompleted
            End If
            ' Starts the request in the background with the Date boxed alongside the three
            ' strings; the call returns before the server answers.
            Me.InvokeAsync("fensavo_insert_Op_Planning_Monitor", New Object() {company_id, company_key, strCardNo, strMachineId, dtNewStartDate}, Me.fensavo_insert_Op_Planning_MonitorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Translates the insert completion into the typed insert event.
        ''' </summary>
        Private Sub Onfensavo_insert_Op_Planning_MonitorOperationCompleted(ByVal arg As Object)
            ' No handler attached means the outcome is discarded, including a fault.
            If (Not (Me.fensavo_insert_Op_Planning_MonitorCompletedEvent) Is Nothing) Then
                ' The base class passes the completion data as Object; it is cast back here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled travel with the Results array so subscribers must check them
                ' before reading a result.
                RaiseEvent fensavo_insert_Op_Planning_MonitorCompleted(Me, New fensavo_insert_Op_Planning_MonitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_reset_own_counter_at_Machine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_reset_own_counter_at_Machine(ByVal company_id As String, ByVal company_key As String, ByVal strMachine As String) As String
            ' Sends the three strings, the last being strMachine, and blocks until the reset
            ' operation replies; faults surface as exceptions.
            Dim results() As Object = Me.Invoke("fensavo_reset_own_counter_at_Machine", New Object() {company_id, company_key, strMachine})
            ' The reset's reply is a single string at index 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_reset_own_counter_at_Machine(ByVal company_id As String, ByVal company_key As String, ByVal strMachine As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of the reset request; asyncState is returned to the caller
            ' through the IAsyncResult.
            Return Me.BeginInvoke("fensavo_reset_own_counter_at_Machine", New Object() {company_id, company_key, strMachine}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_reset_own_counter_at_Machine(ByVal asyncResult As System.IAsyncResult) As String
            ' Must be called with the IAsyncResult from the matching Begin method to obtain the
            ' reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Extracts the string reply from the first slot.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_reset_own_counter_at_MachineAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine As String)
            ' Passes Nothing for userState, as the other short overloads do.
            Me.fensavo_reset_own_counter_at_MachineAsync(company_id, company_key, strMachine, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_reset_own_counter_at_MachineAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine As String, ByVal userState As Object)
            ' The reset operation's completion delegate is built lazily and stored for reuse.
            If (Me.fensavo_reset_own_counter_at_MachineOperationCompleted Is Nothing) Then
                ' Connects the stored delegate to the reset handler below.
                Me.fensavo_reset_own_counter_at_MachineOperationCompleted = AddressOf Me.Onfensavo_reset_own_counter_at_MachineOperationCompleted
            End If
            ' Queues the reset request; its outcome is reported only through the Completed event.
            Me.InvokeAsync("fensavo_reset_own_counter_at_Machine", New Object() {company_id, company_key, strMachine}, Me.fensavo_reset_own_counter_at_MachineOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the reset event once the background request finishes.
        ''' </summary>
        Private Sub Onfensavo_reset_own_counter_at_MachineOperationCompleted(ByVal arg As Object)
            ' Skips the work when nobody subscribed, so nothing reports a failed reset in that
            ' case.
            If (Not (Me.fensavo_reset_own_counter_at_MachineCompletedEvent) Is Nothing) Then
                ' Restores the typed completion data from the Object argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the typed args from the four values so subscribers get the same
                ' information as the other events.
                RaiseEvent fensavo_reset_own_counter_at_MachineCompleted(Me, New fensavo_reset_own_counter_at_MachineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_predefined_stop", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_predefined_stop(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As String
            ' Blocking call carrying company_id, company_key and machine_id; the single string
            ' reply is read below.
            Dim results() As Object = Me.Invoke("fensavo_create_predefined_stop", New Object() {company_id, company_key, machine_id})
            ' Index 0 holds the reply; a missing value becomes Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_create_predefined_stop(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback receives only the IAsyncResult; the string result must be fetched with
            ' Endfensavo_create_predefined_stop.
            Return Me.BeginInvoke("fensavo_create_predefined_stop", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_create_predefined_stop(ByVal asyncResult As System.IAsyncResult) As String
            ' Finishes the request started by the Begin method and rethrows any fault from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same single-string extraction as the blocking call.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_predefined_stopAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' Supplies Nothing as userState to the full overload.
            Me.fensavo_create_predefined_stopAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_predefined_stopAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' Creates the predefined-stop completion delegate only if none has been stored yet on
            ' this instance.
            If (Me.fensavo_create_predefined_stopOperationCompleted Is Nothing) Then
                ' Binds it to the handler that raises the typed predefined-stop event.
                Me.fensavo_create_predefined_stopOperationCompleted = AddressOf Me.Onfensavo_create_predefined_stopOperationCompleted
            End If
            ' Starts the request without waiting; the argument order matches the blocking and
            ' Begin forms.
            Me.InvokeAsync("fensavo_create_predefined_stop", New Object() {company_id, company_key, machine_id}, Me.fensavo_create_predefined_stopOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the predefined-stop completion into its typed event.
        ''' </summary>
        Private Sub Onfensavo_create_predefined_stopOperationCompleted(ByVal arg As Object)
            ' Without subscribers the reply is discarded.
            If (Not (Me.fensavo_create_predefined_stopCompletedEvent) Is Nothing) Then
                ' Casts the Object argument back to the completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps Results, Error, Cancelled and UserState for the handler.
                RaiseEvent fensavo_create_predefined_stopCompleted(Me, New fensavo_create_predefined_stopCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_PartNo_Planning", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_PartNo_Planning(ByVal company_id As String, ByVal company_key As String, ByVal strArtNr As String) As System.Data.DataSet
            ' This operation returns a DataSet; the protocol deserializes the XML in the response
            ' into the object placed at index 0.
            Dim results() As Object = Me.Invoke("fensavo_get_PartNo_Planning", New Object() {company_id, company_key, strArtNr})
            ' CType throws InvalidCastException if index 0 holds something other than a DataSet,
            ' while Nothing passes through as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_PartNo_Planning(ByVal company_id As String, ByVal company_key As String, ByVal strArtNr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form taking strArtNr; pair it with the End method below to receive the
            ' DataSet.
            Return Me.BeginInvoke("fensavo_get_PartNo_Planning", New Object() {company_id, company_key, strArtNr}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_PartNo_Planning(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the request finishes, then returns the response values or rethrows the
            ' fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts the first response value to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_PartNo_PlanningAsync(ByVal company_id As String, ByVal company_key As String, ByVal strArtNr As String)
            ' Calls the full overload with userState Nothing.
            Me.fensavo_get_PartNo_PlanningAsync(company_id, company_key, strArtNr, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_PartNo_PlanningAsync(ByVal company_id As String, ByVal company_key As String, ByVal strArtNr As String, ByVal userState As Object)
            ' Lazily creates the part-planning completion delegate so repeated calls share it.
            If (Me.fensavo_get_PartNo_PlanningOperationCompleted Is Nothing) Then
                ' Binds the delegate to the part-planning handler.
                Me.fensavo_get_PartNo_PlanningOperationCompleted = AddressOf Me.Onfensavo_get_PartNo_PlanningOperationCompleted
            End If
            ' Starts the part-planning request; the DataSet arrives inside the Results array of
            ' the event args.
            Me.InvokeAsync("fensavo_get_PartNo_Planning", New Object() {company_id, company_key, strArtNr}, Me.fensavo_get_PartNo_PlanningOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the part-planning event after the background request completes.
        ''' </summary>
        Private Sub Onfensavo_get_PartNo_PlanningOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached.
            If (Not (Me.fensavo_get_PartNo_PlanningCompletedEvent) Is Nothing) Then
                ' Recovers the completion data passed as Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the raw values so the handler can check Error before
                ' using the DataSet.
                RaiseEvent fensavo_get_PartNo_PlanningCompleted(Me, New fensavo_get_PartNo_PlanningCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_PartNo_Planning_2", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_PartNo_Planning_2(ByVal company_id As String, ByVal company_key As String, ByVal strArtNr As String, ByVal intStorageLocation As Integer) As System.Data.DataSet
            ' intStorageLocation is the only argument that differs from
            ' fensavo_get_PartNo_Planning. The two are separate operations with separate SOAP
            ' actions rather than overloads, so they keep distinct names.
            Dim results() As Object = Me.Invoke("fensavo_get_PartNo_Planning_2", New Object() {company_id, company_key, strArtNr, intStorageLocation})
            ' Returns the DataSet at index 0, or Nothing when the response has none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_PartNo_Planning_2(ByVal company_id As String, ByVal company_key As String, ByVal strArtNr As String, ByVal intStorageLocation As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Integer storage location is boxed into the array and sent after strArtNr,
            ' matching the synchronous order.
            Return Me.BeginInvoke("fensavo_get_PartNo_Planning_2", New Object() {company_id, company_key, strArtNr, intStorageLocation}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_PartNo_Planning_2(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Ends the storage-location variant and rethrows any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts the first value to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_PartNo_Planning_2Async(ByVal company_id As String, ByVal company_key As String, ByVal strArtNr As String, ByVal intStorageLocation As Integer)
            ' Forwards all four values plus Nothing for userState.
            Me.fensavo_get_PartNo_Planning_2Async(company_id, company_key, strArtNr, intStorageLocation, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_PartNo_Planning_2Async(ByVal company_id As String, ByVal company_key As String, ByVal strArtNr As String, ByVal intStorageLocation As Integer, ByVal userState As Object)
            ' The storage-location variant keeps its own delegate field, separate from the plain
            ' part-planning one, so each raises its own event.
            If (Me.fensavo_get_PartNo_Planning_2OperationCompleted Is Nothing) Then
                ' Binds that field to the variant's completion handler.
                Me.fensavo_get_PartNo_Planning_2OperationCompleted = AddressOf Me.Onfensavo_get_PartNo_Planning_2OperationCompleted
            End If
            ' Starts the four-value request in the background.
            Me.InvokeAsync("fensavo_get_PartNo_Planning_2", New Object() {company_id, company_key, strArtNr, intStorageLocation}, Me.fensavo_get_PartNo_Planning_2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Routes the variant's completion to its own typed event, not to the plain part-planning
        ''' event.
        ''' </summary>
        Private Sub Onfensavo_get_PartNo_Planning_2OperationCompleted(ByVal arg As Object)
            ' Without subscribers the outcome is dropped.
            If (Not (Me.fensavo_get_PartNo_Planning_2CompletedEvent) Is Nothing) Then
                ' Casts the completion data back from Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes results, error, cancel flag and user state to the subscribers.
                RaiseEvent fensavo_get_PartNo_Planning_2Completed(Me, New fensavo_get_PartNo_Planning_2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_PartList_Monitor", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_PartList_Monitor(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Sends only company_id and company_key and returns the part list as a DataSet.
            Dim results() As Object = Me.Invoke("fensavo_get_PartList_Monitor", New Object() {company_id, company_key})
            ' A non-DataSet value at index 0 would raise InvalidCastException here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_PartList_Monitor(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the same two-value argument array.
            Return Me.BeginInvoke("fensavo_get_PartList_Monitor", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_PartList_Monitor(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for completion and rethrows any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The part list DataSet sits at index 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_PartList_MonitorAsync(ByVal company_id As String, ByVal company_key As String)
            ' Uses Nothing as userState.
            Me.fensavo_get_PartList_MonitorAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_PartList_MonitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The part-list delegate is created on first use and kept.
            If (Me.fensavo_get_PartList_MonitorOperationCompleted Is Nothing) Then
                ' Binds it to the part-list completion handler.
                Me.fensavo_get_PartList_MonitorOperationCompleted = AddressOf Me.Onfensavo_get_PartList_MonitorOperationCompleted
            End If
            ' Starts the two-value request without blocking.
            Me.InvokeAsync("fensavo_get_PartList_Monitor", New Object() {company_id, company_key}, Me.fensavo_get_PartList_MonitorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the part-list event once the request ends.
        ''' </summary>
        Private Sub Onfensavo_get_PartList_MonitorOperationCompleted(ByVal arg As Object)
            ' No subscribers means no notification of success or failure.
            If (Not (Me.fensavo_get_PartList_MonitorCompletedEvent) Is Nothing) Then
                ' Casts the completion data back from Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the four completion values for the handler.
                RaiseEvent fensavo_get_PartList_MonitorCompleted(Me, New fensavo_get_PartList_MonitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/get_sys_Monitor_order_sensitive_changes", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function get_sys_Monitor_order_sensitive_changes() As System.Data.DataSet
            ' New Object(-1) {} has upper bound -1 and so holds no elements; this operation sends
            ' no parameters, not even company_id or company_key.
            Dim results() As Object = Me.Invoke("get_sys_Monitor_order_sensitive_changes", New Object(-1) {})
            ' The DataSet reply is read from index 0 like the other query operations.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginget_sys_Monitor_order_sensitive_changes(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form also sends the empty argument array; only callback and asyncState are
            ' supplied by the caller.
            Return Me.BeginInvoke("get_sys_Monitor_order_sensitive_changes", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endget_sys_Monitor_order_sensitive_changes(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Completes the parameterless request and rethrows any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts the first response value to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub get_sys_Monitor_order_sensitive_changesAsync()
            ' With no operation parameters, the short overload only fills in Nothing for
            ' userState.
            Me.get_sys_Monitor_order_sensitive_changesAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub get_sys_Monitor_order_sensitive_changesAsync(ByVal userState As Object)
            ' Creates and keeps the completion delegate for this parameterless operation.
            If (Me.get_sys_Monitor_order_sensitive_changesOperationCompleted Is Nothing) Then
                ' Binds it to the handler below.
                Me.get_sys_Monitor_order_sensitive_changesOperationCompleted = AddressOf Me.Onget_sys_Monitor_order_sensitive_changesOperationCompleted
            End If
            ' Starts the request with an empty argument array, as in the synchronous form.
            Me.InvokeAsync("get_sys_Monitor_order_sensitive_changes", New Object(-1) {}, Me.get_sys_Monitor_order_sensitive_changesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed event for the parameterless query.
        ''' </summary>
        Private Sub Onget_sys_Monitor_order_sensitive_changesOperationCompleted(ByVal arg As Object)
            ' Nothing happens when no handler is attached.
            If (Not (Me.get_sys_Monitor_order_sensitive_changesCompletedEvent) Is Nothing) Then
                ' Recovers the completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw completion values to the typed args.
                RaiseEvent get_sys_Monitor_order_sensitive_changesCompleted(Me, New get_sys_Monitor_order_sensitive_changesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_without_stopreason_3_0_C", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_stop_without_stopreason_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal shift_code As Integer) As System.Data.DataSet
            ' Six values are sent in order; start_date and stop_date are Dates and shift_code an
            ' Integer, all boxed, and no check here requires start_date to precede stop_date.
            Dim results() As Object = Me.Invoke("fensavo_get_stop_without_stopreason_3_0_C", New Object() {company_id, company_key, machine_id, start_date, stop_date, shift_code})
            ' Returns the DataSet found at index 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_stop_without_stopreason_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal shift_code As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the same six-value array, kept in the same order.
            Return Me.BeginInvoke("fensavo_get_stop_without_stopreason_3_0_C", New Object() {company_id, company_key, machine_id, start_date, stop_date, shift_code}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_stop_without_stopreason_3_0_C(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Ends the request and rethrows any fault it raised.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts the first value to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_without_stopreason_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal shift_code As Integer)
            ' Forwards the six values with Nothing as userState.
            Me.fensavo_get_stop_without_stopreason_3_0_CAsync(company_id, company_key, machine_id, start_date, stop_date, shift_code, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_without_stopreason_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal shift_code As Integer, ByVal userState As Object)
            ' The C variant has its own delegate field, separate from the S variant, so the two
            ' can report through different events.
            If (Me.fensavo_get_stop_without_stopreason_3_0_COperationCompleted Is Nothing) Then
                ' Binds the field to the C variant's handler.
                Me.fensavo_get_stop_without_stopreason_3_0_COperationCompleted = AddressOf Me.Onfensavo_get_stop_without_stopreason_3_0_COperationCompleted
            End If
            ' Starts the six-value request without waiting.
            Me.InvokeAsync("fensavo_get_stop_without_stopreason_3_0_C", New Object() {company_id, company_key, machine_id, start_date, stop_date, shift_code}, Me.fensavo_get_stop_without_stopreason_3_0_COperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the C variant's event once its request completes.
        ''' </summary>
        Private Sub Onfensavo_get_stop_without_stopreason_3_0_COperationCompleted(ByVal arg As Object)
            ' Without subscribers the result and any error are dropped.
            If (Not (Me.fensavo_get_stop_without_stopreason_3_0_CCompletedEvent) Is Nothing) Then
                ' Casts the Object argument back to the completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the four completion values for the C variant's subscribers.
                RaiseEvent fensavo_get_stop_without_stopreason_3_0_CCompleted(Me, New fensavo_get_stop_without_stopreason_3_0_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_without_stopreason_3_0_S", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_stop_without_stopreason_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal shift_code As Integer) As System.Data.DataSet
            ' Same six parameters and order as the C variant, but sent to a separate operation
            ' name and SOAP action.
            Dim results() As Object = Me.Invoke("fensavo_get_stop_without_stopreason_3_0_S", New Object() {company_id, company_key, machine_id, start_date, stop_date, shift_code})
            ' Returns the DataSet at index 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_stop_without_stopreason_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal shift_code As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form for the S variant; pair it with the S End method, not the C one.
            Return Me.BeginInvoke("fensavo_get_stop_without_stopreason_3_0_S", New Object() {company_id, company_key, machine_id, start_date, stop_date, shift_code}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_stop_without_stopreason_3_0_S(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Completes the S request and rethrows any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts the first response value to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_without_stopreason_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal shift_code As Integer)
            ' Passes Nothing for userState to the full S overload.
            Me.fensavo_get_stop_without_stopreason_3_0_SAsync(company_id, company_key, machine_id, start_date, stop_date, shift_code, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_without_stopreason_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal shift_code As Integer, ByVal userState As Object)
            ' The S variant's completion delegate is created on first use only.
            If (Me.fensavo_get_stop_without_stopreason_3_0_SOperationCompleted Is Nothing) Then
                ' Binds the field to the S variant's completion handler.
                Me.fensavo_get_stop_without_stopreason_3_0_SOperationCompleted = AddressOf Me.Onfensavo_get_stop_without_stopreason_3_0_SOperationCompleted
            End If
            ' Starts the S request in the background with the six values in their fixed order.
            Me.InvokeAsync("fensavo_get_stop_without_stopreason_3_0_S", New Object() {company_id, company_key, machine_id, start_date, stop_date, shift_code}, Me.fensavo_get_stop_without_stopreason_3_0_SOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
