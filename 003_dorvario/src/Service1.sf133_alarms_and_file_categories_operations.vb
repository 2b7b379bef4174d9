' Client-side SOAP proxy calls for a set of remote operations: storing process-value limits,
' reading SF133 alarms by machine and SF134 alarms by line number, creating SF133 records, reading
' work-order limits and file categories, checking an employee against a machine, and saving files
' with name, hash, path and category. Most operations come in three forms: a blocking call through
' Invoke, a Begin/End pair over BeginInvoke and EndInvoke, and an event-based Async pair over
' InvokeAsync. In the Async pair, a private handler turns the generic completion data into the
' operation's own event arguments. Every form packs its parameters into an Object array in the
' service's parameter order, with company_id and company_key always first. The blocking and End
' forms read the reply from element 0 of the returned array, while the Async forms fill a
' per-operation delegate field on first use.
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
        Public Overloads Sub fensavo_create_process_value_limitsAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_type_record_link As Integer, ByVal part_no As String, ByVal machine_id As String, ByVal tool_id As String, ByVal op_no As Integer, ByVal record_link_process_value As Integer, ByVal nominal_value As Double, ByVal upper_limit As Double, ByVal lower_limit As Double, ByVal upper_reasonable_limit As Double, ByVal lower_reasonable_limit As Double, ByVal upper_alarm_limit As Double, ByVal lower_alarm_limit As Double, ByVal cpk_limit As Double, ByVal recurring_outside_upper_limit_qty As Integer, ByVal recurring_outside_upper_limit_action As Integer, ByVal recurring_outside_upper_limit_alarm_code As String, ByVal recurring_outside_upper_limit_opc_record_link As Integer, ByVal recurring_outside_upper_limit_opc_set_value As String, ByVal recurring_outside_upper_limit_opc_record_link1 As Integer, ByVal recurring_outside_upper_limit_opc_set_value1 As String, ByVal recurring_outside_lower_limit_qty As Integer, ByVal recurring_outside_lower_limit_action As Integer, ByVal recurring_outside_lower_limit_alarm_code As String, ByVal recurring_outside_lower_limit_opc_record_link As Integer, ByVal recurring_outside_lower_limit_opc_set_value As String, ByVal recurring_outside_lower_limit_opc_record_link1 As Integer, ByVal recurring_outside_lower_limit_opc_set_value1 As String, ByVal recurring_outside_upper_alarm_qty As Integer, ByVal recurring_outside_upper_alarm_action As Integer, ByVal recurring_outside_upper_alarm_alarm_code As String, ByVal recurring_outside_upper_alarm_opc_record_link As Integer, ByVal recurring_outside_upper_alarm_opc_set_value As String, ByVal recurring_outside_upper_alarm_opc_record_link1 As Integer, ByVal recurring_outside_upper_alarm_opc_set_value1 As String, ByVal recurring_outside_lower_alarm_qty As Integer, ByVal recurring_outside_lower_alarm_action As Integer, ByVal recurring_outside_lower_alarm_alarm_code As String, ByVal recurring_outside_lower_alarm_opc_record_link As Integer, ByVal recurring_outside_lower_alarm_opc_set_value As String, ByVal recurring_outside_lower_alarm_opc_record_link1 As Integer, ByVal recurring_outside_lower_alarm_opc_set_value1 As String)
            ' Forwards all 44 values unchanged and in the same order to the full overload with a
            ' userState of Nothing, so the completed event reports Nothing in UserState; a
            ' parameter added to the full overload has to be threaded through this call as well.
            Me.fensavo_create_process_value_limitsAsync(company_id, company_key, part_type_record_link, part_no, machine_id, tool_id, op_no, record_link_process_value, nominal_value, upper_limit, lower_limit, upper_reasonable_limit, lower_reasonable_limit, upper_alarm_limit, lower_alarm_limit, cpk_limit, recurring_outside_upper_limit_qty, recurring_outside_upper_limit_action, recurring_outside_upper_limit_alarm_code, recurring_outside_upper_limit_opc_record_link, recurring_outside_upper_limit_opc_set_value, recurring_outside_upper_limit_opc_record_link1, recurring_outside_upper_limit_opc_set_value1, recurring_outside_lower_limit_qty, recurring_outside_lower_limit_action, recurring_outside_lower_limit_alarm_code, recurring_outside_lower_limit_opc_record_link, recurring_outside_lower_limit_opc_set_value, recurring_outside_lower_limit_opc_record_link1, recurring_outside_lower_limit_opc_set_value1, recurring_outside_upper_alarm_qty, recurring_outside_upper_alarm_action, recurring_outside_upper_alarm_alarm_code, recurring_outside_upper_alarm_opc_record_link, recurring_outside_upper_alarm_opc_set_value, recurring_outside_upper_alarm_opc_record_link1, recurring_outside_upper_alarm_opc_set_value1, recurring_outside_lower_alarm_qty, recurring_outside_lower_alarm_action, recurring_outside_lower_alarm_alarm_code, recurring_outside_lower_alarm_opc_record_link, recurring_outside_lower_alarm_opc_set_value, recurring_outside_lower_alarm_opc_record_link1, recurring_outside_lower_alarm_opc_set_value1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_process_value_limitsAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_type_record_link As Integer, ByVal part_no As String, ByVal machine_id As String, ByVal tool_id As String, ByVal op_no As Integer, ByVal record_link_process_value As Integer, ByVal nominal_value As Double, ByVal upper_limit As Double, ByVal lower_limit As Double, ByVal upper_reasonable_limit As Double, ByVal lower_reasonable_limit As Double, ByVal upper_alarm_limit As Double, ByVal lower_alarm_limit As Double, ByVal cpk_limit As Double, ByVal recurring_outside_upper_limit_qty As Integer, ByVal recurring_outside_upper_limit_action As Integer, ByVal recurring_outside_upper_limit_alarm_code As String, ByVal recurring_outside_upper_limit_opc_record_link As Integer, ByVal recurring_outside_upper_limit_opc_set_value As String, ByVal recurring_outside_upper_limit_opc_record_link1 As Integer, ByVal recurring_outside_upper_limit_opc_set_value1 As String, ByVal recurring_outside_lower_limit_qty As Integer, ByVal recurring_outside_lower_limit_action As Integer, ByVal recurring_outside_lower_limit_alarm_code As String, ByVal recurring_outside_lower_limit_opc_record_link As Integer, ByVal recurring_outside_lower_limit_opc_set_value As String, ByVal recurring_outside_lower_limit_opc_record_link1 As Integer, ByVal recurring_outside_lower_limit_opc_set_value1 As String, ByVal recurring_outside_upper_alarm_qty As Integer, ByVal recurring_outside_upper_alarm_action As Integer, ByVal recurring_outside_upper_alarm_alarm_code As String, ByVal recurring_outside_upper_alarm_opc_record_link As Integer, ByVal recurring_outside_upper_alarm_opc_set_value As String, ByVal recurring_outside_upper_alarm_opc_record_link1 As Integer, ByVal recurring_outside_upper_alarm_opc_set_value1 As String, ByVal recurring_outside_lower_alarm_qty As Integer, ByVal recurring_outside_lower_alarm_action As Integer, ByVal recurring_outside_lower_alarm_alarm_code As String, ByVal recurring_outside_lower_alarm_opc_record_link As Integer, ByVal recurring_outside_lower_alarm_opc_set_value As String, ByVal recurring_outside_lower_alarm_opc_record_link1 As Integer, ByVal recurring_outside_lower_alarm_opc_set_value1 As String, ByVal userState As Object)
            ' The completion delegate is created only on the first async call of this operation
            ' and kept in the field, so every later call hands the same delegate instance to
            ' InvokeAsync.
            If (Me.fensavo_create_process_value_limitsOperationCompleted Is Nothing) Then
                ' AddressOf binds the handler to this proxy instance, so the completed event is
                ' raised by the same object that started the call.
                Me.fensavo_create_process_value_limitsOperationCompleted = AddressOf Me.Onfensavo_create_process_value_limitsOperationCompleted
            End If
            ' Serialization is positional. The array holds 44 values: 8 identifying ones up to
            ' record_link_process_value, then 8 Double limits from nominal_value to cpk_limit,
            ' then four groups of 7 for upper limit, lower limit, upper alarm and lower alarm.
            ' Each group is ordered qty, action, alarm code, then two record-link and set-value
            ' pairs. Swapping two same-typed entries still compiles but sends wrong data.
            ' InvokeAsync returns at once, and any fault arrives later in the completed event
            ' instead of being thrown here.
            Me.InvokeAsync("fensavo_create_process_value_limits", New Object() {company_id, company_key, part_type_record_link, part_no, machine_id, tool_id, op_no, record_link_process_value, nominal_value, upper_limit, lower_limit, upper_reasonable_limit, lower_reasonable_limit, upper_alarm_limit, lower_alarm_limit, cpk_limit, recurring_outside_upper_limit_qty, recurring_outside_upper_limit_action, recurring_outside_upper_limit_alarm_code, recurring_outside_upper_limit_opc_record_link, recurring_outside_upper_limit_opc_set_value, recurring_outside_upper_limit_opc_record_link1, recurring_outside_upper_limit_opc_set_value1, recurring_outside_lower_limit_qty, recurring_outside_lower_limit_action, recurring_outside_lower_limit_alarm_code, recurring_outside_lower_limit_opc_record_link, recurring_outside_lower_limit_opc_set_value, recurring_outside_lower_limit_opc_record_link1, recurring_outside_lower_limit_opc_set_value1, recurring_outside_upper_alarm_qty, recurring_outside_upper_alarm_action, recurring_outside_upper_alarm_alarm_code, recurring_outside_upper_alarm_opc_record_link, recurring_outside_upper_alarm_opc_set_value, recurring_outside_upper_alarm_opc_record_link1, recurring_outside_upper_alarm_opc_set_value1, recurring_outside_lower_alarm_qty, recurring_outside_lower_alarm_action, recurring_outside_lower_alarm_alarm_code, recurring_outside_lower_alarm_opc_record_link, recurring_outside_lower_alarm_opc_set_value, recurring_outside_lower_alarm_opc_record_link1, recurring_outside_lower_alarm_opc_set_value1}, Me.fensavo_create_process_value_limitsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes. In the event-based pattern, this callback is posted
        ''' through the operation's synchronization context, normally the one that was current when
        ''' the call was started, such as a UI thread.
        ''' </summary>
        Private Sub Onfensavo_create_process_value_limitsOperationCompleted(ByVal arg As Object)
            ' The event's backing field is Nothing while no handler is attached, and then the
            ' reply is dropped, including any Error the call produced.
            If (Not (Me.fensavo_create_process_value_limitsCompletedEvent Is Nothing)) Then
                ' InvokeAsync hands this callback an InvokeCompletedEventArgs, which carries the
                ' result array, the exception if any, the cancel flag and the caller's userState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed or cancelled call still raises this event, so subscribers have to check
                ' Error and Cancelled before they use the results.
                RaiseEvent fensavo_create_process_value_limitsCompleted(Me, New fensavo_create_process_value_limitsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_SF133_alarms_by_machine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_SF133_alarms_by_machine(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String) As System.Data.DataSet
            ' Blocks the calling thread until the reply arrives or the proxy's Timeout elapses. A
            ' SOAP fault surfaces as SoapException and a transport failure as WebException, both
            ' thrown from here. The values go in the order company_id, company_key, strMachine_id.
            Dim results() As Object = Me.Invoke("fensavo_get_SF133_alarms_by_machine", New Object() {company_id, company_key, strMachine_id})
            ' results(0) holds the operation's return value. CType yields Nothing when the reply
            ' carries no DataSet, so callers must check before reading Tables; with Option Strict
            ' Off, a wrong type is caught only at run time.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_SF133_alarms_by_machine(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the request and returns an IAsyncResult at once. The callback runs when the
            ' reply is in, and asyncState comes back through IAsyncResult.AsyncState. The
            ' operation name string selects the same SOAP mapping as the blocking call, so it must
            ' stay identical to that method's name.
            Return Me.BeginInvoke("fensavo_get_SF133_alarms_by_machine", New Object() {company_id, company_key, strMachine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_SF133_alarms_by_machine(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits if the request is still running and rethrows any fault or transport
            ' exception here rather than in the Begin call. It must receive the IAsyncResult
            ' returned by the matching Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same conversion as the blocking form: the first result element is cast to DataSet
            ' and is Nothing when the service sent none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_SF133_alarms_by_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String)
            ' Callers that need CancelAsync, or that must tell overlapping calls apart in the
            ' completed event, should pass their own state object to the other overload instead of
            ' this Nothing.
            Me.fensavo_get_SF133_alarms_by_machineAsync(company_id, company_key, strMachine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_SF133_alarms_by_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal userState As Object)
            ' Builds the alarms-by-machine completion delegate only once; later calls reuse the
            ' cached instance.
            If (Me.fensavo_get_SF133_alarms_by_machineOperationCompleted Is Nothing) Then
                Me.fensavo_get_SF133_alarms_by_machineOperationCompleted = AddressOf Me.Onfensavo_get_SF133_alarms_by_machineOperationCompleted
            End If
            ' Service errors are not thrown here. The outcome, a DataSet or an exception, is
            ' reported later through the alarms-by-machine completed event, tagged with userState.
            Me.InvokeAsync("fensavo_get_SF133_alarms_by_machine", New Object() {company_id, company_key, strMachine_id}, Me.fensavo_get_SF133_alarms_by_machineOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the generic completion data of an alarms-by-machine call into that operation's
        ''' event arguments.
        ''' </summary>
        Private Sub Onfensavo_get_SF133_alarms_by_machineOperationCompleted(ByVal arg As Object)
            ' With no subscriber, nothing is raised, so an unobserved call leaves no trace of its
            ' DataSet or its error.
            If (Not (Me.fensavo_get_SF133_alarms_by_machineCompletedEvent Is Nothing)) Then
                ' The cast relies on InvokeAsync passing InvokeCompletedEventArgs as the callback
                ' argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is passed on, together with Error, Cancelled and the
                ' userState given when the call started.
                RaiseEvent fensavo_get_SF133_alarms_by_machineCompleted(Me, New fensavo_get_SF133_alarms_by_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_SF133_records", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_SF133_records(ByVal company_id As String, ByVal company_key As String, ByVal strStart_hour As String, ByVal strMachine_id As String, ByVal strAlarm_id As String) As String
            ' Sends five strings in the order company_id, company_key, strStart_hour,
            ' strMachine_id, strAlarm_id. strStart_hour is sent as text with no parsing or format
            ' check on this side, and because all five are Strings, a mix-up in their order still
            ' compiles.
            Dim results() As Object = Me.Invoke("fensavo_create_SF133_records", New Object() {company_id, company_key, strStart_hour, strMachine_id, strAlarm_id})
            ' The reply is a String; CType returns Nothing if the element is absent, so
            ' comparisons with an expected value must allow for Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_create_SF133_records(ByVal company_id As String, ByVal company_key As String, ByVal strStart_hour As String, ByVal strMachine_id As String, ByVal strAlarm_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same five values in the same order as the blocking call. Each form of this operation
            ' builds its own array, so any reordering must be made in all three array-building
            ' call sites at once.
            Return Me.BeginInvoke("fensavo_create_SF133_records", New Object() {company_id, company_key, strStart_hour, strMachine_id, strAlarm_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_create_SF133_records(ByVal asyncResult As System.IAsyncResult) As String
            ' Any fault from the record-creation request is rethrown here, not in the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the service's String reply, or Nothing when the reply carries none.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_SF133_recordsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strStart_hour As String, ByVal strMachine_id As String, ByVal strAlarm_id As String)
            ' Passes Nothing as userState, which reaches subscribers unchanged in the completed
            ' event.
            Me.fensavo_create_SF133_recordsAsync(company_id, company_key, strStart_hour, strMachine_id, strAlarm_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_SF133_recordsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strStart_hour As String, ByVal strMachine_id As String, ByVal strAlarm_id As String, ByVal userState As Object)
            ' The record-creation completion delegate is created once and then reused for every
            ' async call of this operation.
            If (Me.fensavo_create_SF133_recordsOperationCompleted Is Nothing) Then
                Me.fensavo_create_SF133_recordsOperationCompleted = AddressOf Me.Onfensavo_create_SF133_recordsOperationCompleted
            End If
            ' Returns without waiting; the String reply or the exception arrives in the
            ' record-creation completed event.
            Me.InvokeAsync("fensavo_create_SF133_records", New Object() {company_id, company_key, strStart_hour, strMachine_id, strAlarm_id}, Me.fensavo_create_SF133_recordsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for the record-creation request, run after InvokeAsync has the reply or the
        ''' failure.
        ''' </summary>
        Private Sub Onfensavo_create_SF133_recordsOperationCompleted(ByVal arg As Object)
            ' Raises only when a handler is attached; otherwise the outcome of the request is
            ' discarded.
            If (Not (Me.fensavo_create_SF133_recordsCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised even when Error is set, so handlers must test Error before
                ' they read the returned String.
                RaiseEvent fensavo_create_SF133_recordsCompleted(Me, New fensavo_create_SF133_recordsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_work_order_process_value_limits", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_work_order_process_value_limits(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only the two company values are sent, with no further filter, so the service decides
            ' which work-order limits come back in the single DataSet.
            Dim results() As Object = Me.Invoke("fensavo_get_work_order_process_value_limits", New Object() {company_id, company_key})
            ' A missing DataSet in the reply becomes Nothing, not an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_work_order_process_value_limits(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The two-value array must match the blocking call's array, since the same operation
            ' name selects the same SOAP mapping.
            Return Me.BeginInvoke("fensavo_get_work_order_process_value_limits", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_work_order_process_value_limits(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Exceptions from the work-order limits request surface here when the result is
            ' collected.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 cast to DataSet, Nothing if the service returned none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_work_order_process_value_limitsAsync(ByVal company_id As String, ByVal company_key As String)
            ' Uses Nothing as userState, so this overload gives no way to tell overlapping calls
            ' apart in the completed event.
            Me.fensavo_get_work_order_process_value_limitsAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_work_order_process_value_limitsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate for this operation is set up on first use only.
            If (Me.fensavo_get_work_order_process_value_limitsOperationCompleted Is Nothing) Then
                Me.fensavo_get_work_order_process_value_limitsOperationCompleted = AddressOf Me.Onfensavo_get_work_order_process_value_limitsOperationCompleted
            End If
            ' The DataSet or the error is delivered later through the work-order limits completed
            ' event.
            Me.InvokeAsync("fensavo_get_work_order_process_value_limits", New Object() {company_id, company_key}, Me.fensavo_get_work_order_process_value_limitsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_work_order_process_value_limitsOperationCompleted(ByVal arg As Object)
            ' No subscriber means the result is not delivered anywhere.
            If (Not (Me.fensavo_get_work_order_process_value_limitsCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are passed on beside the raw results, so handlers
                ' can tell failures and cancellations from replies.
                RaiseEvent fensavo_get_work_order_process_value_limitsCompleted(Me, New fensavo_get_work_order_process_value_limitsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_verify_employee", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_verify_employee(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal employee_id As String) As Boolean
            ' Sends machine_id before employee_id. Both are Strings, so swapping them compiles and
            ' sends each value in the other's element.
            Dim results() As Object = Me.Invoke("fensavo_verify_employee", New Object() {company_id, company_key, machine_id, employee_id})
            ' If results(0) is Nothing, CType turns it into False, so a missing value reads the
            ' same as a negative answer; a SOAP fault, by contrast, throws instead of returning
            ' False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_verify_employee(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal employee_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The four-value array follows the same order as the blocking call: company_id,
            ' company_key, machine_id, employee_id.
            Return Me.BeginInvoke("fensavo_verify_employee", New Object() {company_id, company_key, machine_id, employee_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_verify_employee(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke rethrows a failed check here; a fault never shows up as a False result.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same Boolean conversion as the blocking form, with Nothing becoming False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_verify_employeeAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal employee_id As String)
            ' Forwards with userState Nothing to the overload that does the work.
            Me.fensavo_verify_employeeAsync(company_id, company_key, machine_id, employee_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_verify_employeeAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal employee_id As String, ByVal userState As Object)
            ' Creates the employee-check completion delegate only on the first async call.
            If (Me.fensavo_verify_employeeOperationCompleted Is Nothing) Then
                Me.fensavo_verify_employeeOperationCompleted = AddressOf Me.Onfensavo_verify_employeeOperationCompleted
            End If
            ' The Boolean answer or the exception arrives later in the employee-check completed
            ' event, not as a return value.
            Me.InvokeAsync("fensavo_verify_employee", New Object() {company_id, company_key, machine_id, employee_id}, Me.fensavo_verify_employeeOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_verify_employeeOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the employee check result is dropped.
            If (Not (Me.fensavo_verify_employeeCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the raw Results together with Error and Cancelled, and must
                ' check both before trusting the Boolean.
                RaiseEvent fensavo_verify_employeeCompleted(Me, New fensavo_verify_employeeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_SF134_alarms_by_line_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_SF134_alarms_by_line_no(ByVal company_id As String, ByVal company_key As String, ByVal line_no As String) As System.Data.DataSet
            ' line_no is a String and is sent unchanged; this side does no numeric parsing or
            ' range check.
            Dim results() As Object = Me.Invoke("fensavo_get_SF134_alarms_by_line_no", New Object() {company_id, company_key, line_no})
            ' The alarms-by-line reply is cast to DataSet and is Nothing if absent.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_SF134_alarms_by_line_no(ByVal company_id As String, ByVal company_key As String, ByVal line_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same three values, in the same order, as the blocking call for this operation.
            Return Me.BeginInvoke("fensavo_get_SF134_alarms_by_line_no", New Object() {company_id, company_key, line_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_SF134_alarms_by_line_no(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for completion and rethrows any error of the alarms-by-line request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_SF134_alarms_by_line_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal line_no As String)
            ' Delegates with a userState of Nothing.
            Me.fensavo_get_SF134_alarms_by_line_noAsync(company_id, company_key, line_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_SF134_alarms_by_line_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal line_no As String, ByVal userState As Object)
            ' Sets the alarms-by-line completion delegate on first use and keeps it for later
            ' calls.
            If (Me.fensavo_get_SF134_alarms_by_line_noOperationCompleted Is Nothing) Then
                Me.fensavo_get_SF134_alarms_by_line_noOperationCompleted = AddressOf Me.Onfensavo_get_SF134_alarms_by_line_noOperationCompleted
            End If
            ' The DataSet or the error reaches callers only through the alarms-by-line completed
            ' event.
            Me.InvokeAsync("fensavo_get_SF134_alarms_by_line_no", New Object() {company_id, company_key, line_no}, Me.fensavo_get_SF134_alarms_by_line_noOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_SF134_alarms_by_line_noOperationCompleted(ByVal arg As Object)
            ' The raise is skipped when no handler is attached.
            If (Not (Me.fensavo_get_SF134_alarms_by_line_noCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised for successful, failed and cancelled calls alike, so Error and Cancelled
                ' must be checked first.
                RaiseEvent fensavo_get_SF134_alarms_by_line_noCompleted(Me, New fensavo_get_SF134_alarms_by_line_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_file_categories", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_file_categories(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only company_id and company_key are sent; the category list comes back whole in one
            ' DataSet.
            Dim results() As Object = Me.Invoke("fensavo_get_file_categories", New Object() {company_id, company_key})
            ' Nothing rather than an empty DataSet when the reply has no content.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_file_categories(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Two-value array in the same order as the blocking call.
            Return Me.BeginInvoke("fensavo_get_file_categories", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_file_categories(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' File-category request errors are thrown from here when the result is collected.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_file_categoriesAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with userState Nothing.
            Me.fensavo_get_file_categoriesAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_file_categoriesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The file-category completion delegate is created once and reused.
            If (Me.fensavo_get_file_categoriesOperationCompleted Is Nothing) Then
                Me.fensavo_get_file_categoriesOperationCompleted = AddressOf Me.Onfensavo_get_file_categoriesOperationCompleted
            End If
            ' The category DataSet or the error is delivered later through the file-categories
            ' completed event.
            Me.InvokeAsync("fensavo_get_file_categories", New Object() {company_id, company_key}, Me.fensavo_get_file_categoriesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_file_categoriesOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the category result is discarded.
            If (Not (Me.fensavo_get_file_categoriesCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Carries Results, Error, Cancelled and UserState from the generic completion data
                ' into the operation's own arguments.
                RaiseEvent fensavo_get_file_categoriesCompleted(Me, New fensavo_get_file_categoriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_generic_file_to_db", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_generic_file_to_db(ByVal company_id As String, ByVal company_key As String, ByVal name As String, ByVal hash As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal data() As Byte, ByVal path As String, ByVal category As String, ByVal intFile_ID As Integer) As String
            ' data is marked base64Binary, so the bytes travel as Base64 text inside the SOAP
            ' body, where every 3 bytes become 4 characters; a 3,000,000-byte file is sent as
            ' 4,000,000 characters. The hash string is sent as given, and this method neither
            ' computes it nor compares it with data.
            Dim results() As Object = Me.Invoke("fensavo_save_generic_file_to_db", New Object() {company_id, company_key, name, hash, data, path, category, intFile_ID})
            ' The service's String reply is returned as is; Nothing if the element is absent.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_save_generic_file_to_db(ByVal company_id As String, ByVal company_key As String, ByVal name As String, ByVal hash As String, ByVal data() As Byte, ByVal path As String, ByVal category As String, ByVal intFile_ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' data carries no base64Binary attribute here, but the same operation name selects the
            ' blocking method's SOAP mapping, so the bytes are encoded the same way.
            Return Me.BeginInvoke("fensavo_save_generic_file_to_db", New Object() {company_id, company_key, name, hash, data, path, category, intFile_ID}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_save_generic_file_to_db(ByVal asyncResult As System.IAsyncResult) As String
            ' Upload failures, whether fault or transport, are rethrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_generic_file_to_dbAsync(ByVal company_id As String, ByVal company_key As String, ByVal name As String, ByVal hash As String, ByVal data() As Byte, ByVal path As String, ByVal category As String, ByVal intFile_ID As Integer)
            ' Passes the eight values on in order, with userState Nothing.
            Me.fensavo_save_generic_file_to_dbAsync(company_id, company_key, name, hash, data, path, category, intFile_ID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_generic_file_to_dbAsync(ByVal company_id As String, ByVal company_key As String, ByVal name As String, ByVal hash As String, ByVal data() As Byte, ByVal path As String, ByVal category As String, ByVal intFile_ID As Integer, ByVal userState As Object)
            ' The file-save completion delegate is created on the first async save and reused
            ' afterwards.
            If (Me.fensavo_save_generic_file_to_dbOperationCompleted Is Nothing) Then
                Me.fensavo_save_generic_file_to_dbOperationCompleted = AddressOf Me.Onfensavo_save_generic_file_to_dbOperationCompleted
            End If
            ' Returns before the upload finishes; the reply String or the exception arrives in the
            ' file-save completed event.
            Me.InvokeAsync("fensavo_save_generic_file_to_db", New Object() {company_id, company_key, name, hash, data, path, category, intFile_ID}, Me.fensavo_save_generic_file_to_dbOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_save_generic_file_to_dbOperationCompleted(ByVal arg As Object)
            ' If nothing subscribes, the outcome of the upload, including an error, is lost.
            If (Not (Me.fensavo_save_generic_file_to_dbCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised even for failed uploads, so handlers must test Error before
                ' reading the reply.
                RaiseEvent fensavo_save_generic_file_to_dbCompleted(Me, New fensavo_save_generic_file_to_dbCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_generic_file_to_db_16_1_108", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_generic_file_to_db_16_1_108(ByVal company_id As String, ByVal company_key As String, ByVal name As String, ByVal hash As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal data() As Byte, ByVal path As String, ByVal category As String, ByVal intFile_ID As Integer, ByVal sync_files_to_applications As Boolean) As String
            ' The first eight values match fensavo_save_generic_file_to_db in content and order,
            ' and sync_files_to_applications is the ninth. This is a separate SOAP operation, so
            ' the flag reaches the service only when this method is called.
            Dim results() As Object = Me.Invoke("fensavo_save_generic_file_to_db_16_1_108", New Object() {company_id, company_key, name, hash, data, path, category, intFile_ID, sync_files_to_applications})
            ' Returns the String reply of this operation, Nothing if it is absent.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_save_generic_file_to_db_16_1_108(ByVal company_id As String, ByVal company_key As String, ByVal name As String, ByVal hash As String, ByVal data() As Byte, ByVal path As String, ByVal category As String, ByVal intFile_ID As Integer, ByVal sync_files_to_applications As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The nine-value array must keep the flag in last place, matching the blocking call,
            ' since serialization is positional.
            Return Me.BeginInvoke("fensavo_save_generic_file_to_db_16_1_108", New Object() {company_id, company_key, name, hash, data, path, category, intFile_ID, sync_files_to_applications}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_save_generic_file_to_db_16_1_108(ByVal asyncResult As System.IAsyncResult) As String
            ' Errors of this save request are rethrown when the result is collected here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_generic_file_to_db_16_1_108Async(ByVal company_id As String, ByVal company_key As String, ByVal name As String, ByVal hash As String, ByVal data() As Byte, ByVal path As String, ByVal category As String, ByVal intFile_ID As Integer, ByVal sync_files_to_applications As Boolean)
            ' Forwards all nine values with userState Nothing.
            Me.fensavo_save_generic_file_to_db_16_1_108Async(company_id, company_key, name, hash, data, path, category, intFile_ID, sync_files_to_applications, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_generic_file_to_db_16_1_108Async(ByVal company_id As String, ByVal company_key As String, ByVal name As String, ByVal hash As String, ByVal data() As Byte, ByVal path As String, ByVal category As String, ByVal intFile_ID As Integer, ByVal sync_files_to_applications As Boolean, ByVal userState As Object)
            ' This operation keeps its own completion delegate field, separate from the
            ' eight-value save, so events of the two operations stay apart.
            If (Me.fensavo_save_generic_file_to_db_16_1_108OperationCompleted Is Nothing) Then
                Me.fensavo_save_generic_file_to_db_16_1_108OperationCompleted = AddressOf Me.Onfensavo_save_generic_file_to_db_16_1_108OperationCompleted
            End If
            ' Returns at once; the reply String or the error arrives through the completion
            ' delegate passed here.
            Me.InvokeAsync("fensavo_save_generic_file_to_db_16_1_108", New Object() {company_id, company_key, name, hash, data, path, category, intFile_ID, sync_files_to_applications}, Me.fensavo_save_generic_file_to_db_16_1_108OperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
