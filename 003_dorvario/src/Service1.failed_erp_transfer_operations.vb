' Client-side SOAP proxy calls that send company credentials plus operation-specific values to a
' remote web service and hand back its reply as a Boolean, String or DataSet. Each operation is
' offered three ways: a blocking call through Invoke, a Begin/End pair through BeginInvoke and
' EndInvoke, and an event-based Async overload through InvokeAsync. In every form the arguments
' are packed into an Object array in parameter order, and the reply's first element is cast to the
' declared return type. The Async path shares per-operation state on the proxy instance: a cached
' completion delegate field and the backing field of the matching Completed event. A Begin call
' must be followed by its own End call with the same IAsyncResult.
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
        Public Function Beginfensavo_update_tool_machine_setting_tool_type_property_with_timestamp(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns at once without waiting for the server. The IAsyncResult must later be
            ' passed to Endfensavo_update_tool_machine_setting_tool_type_property_with_timestamp
            ' to get the reply. The array order company_id, company_key, data, timestamp is the
            ' order the values are written into the wrapped request body.
            Return Me.BeginInvoke("fensavo_update_tool_machine_setting_tool_type_property_with_timestamp", New Object() {company_id, company_key, data, timestamp}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_tool_machine_setting_tool_type_property_with_timestamp(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke blocks until the request started by the Begin method finishes. A server
            ' fault or transport error is thrown here, not in the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The service's return value is element 0 of the reply array. Converting Nothing to
            ' Boolean in VB yields False, so an absent value reads the same as a false reply.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_tool_machine_setting_tool_type_property_with_timestampAsync(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String)
            ' Passes Nothing as userState, so Completed handlers cannot use UserState to tell
            ' apart calls started through this overload.
            Me.fensavo_update_tool_machine_setting_tool_type_property_with_timestampAsync(company_id, company_key, data, timestamp, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_tool_machine_setting_tool_type_property_with_timestampAsync(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String, ByVal userState As Object)
            ' The completion delegate is created only on the first Async call on this proxy
            ' instance, and every later call reuses it.
            If (Me.fensavo_update_tool_machine_setting_tool_type_property_with_timestampOperationCompleted Is Nothing) Then
                ' Points the delegate at the private handler that turns the raw completion data
                ' into the typed Completed event.
                Me.fensavo_update_tool_machine_setting_tool_type_property_with_timestampOperationCompleted = AddressOf Me.Onfensavo_update_tool_machine_setting_tool_type_property_with_timestampOperationCompleted
            End If
            ' InvokeAsync returns immediately. When the reply arrives, it calls the delegate with
            ' an object carrying the results, error, cancel flag and the userState given here.
            Me.InvokeAsync("fensavo_update_tool_machine_setting_tool_type_property_with_timestamp", New Object() {company_id, company_key, data, timestamp}, Me.fensavo_update_tool_machine_setting_tool_type_property_with_timestampOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion object from InvokeAsync. It is typed Object because it arrives
        ''' through a generic callback signature.
        ''' </summary>
        Private Sub Onfensavo_update_tool_machine_setting_tool_type_property_with_timestampOperationCompleted(ByVal arg As Object)
            ' The event's backing field is Nothing while no handler is attached. Checking it first
            ' skips the cast and the allocation of event arguments when nobody is listening.
            If (Not (Me.fensavo_update_tool_machine_setting_tool_type_property_with_timestampCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands this callback an InvokeCompletedEventArgs, which exposes the
                ' result array together with the error and cancel state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are passed through unchanged so a handler can
                ' check them before reading the reply taken from Results.
                RaiseEvent fensavo_update_tool_machine_setting_tool_type_property_with_timestampCompleted(Me, New fensavo_update_tool_machine_setting_tool_type_property_with_timestampCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.shopfloor.example/ws/Service1/fensavo_update_tool_machine_setting_tool_t"& _ 
            "ype_property_with_timestamp_16_1_121", RequestNamespace:="http://www.shopfloor.example/ws/Service1", ResponseNamespace:="http://www.shopfloor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_tool_machine_setting_tool_type_property_with_timestamp_16_1_121(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String, ByVal employee As String) As Boolean
            ' Blocks until the server answers. The name given to Invoke must match this method so
            ' the proxy picks up the SOAP action and namespaces from its attribute. The action is
            ' one string split across two source lines: "..._tool_t" and
            ' "ype_property_..._16_1_121" join into "..._tool_type_property_..._16_1_121". The
            ' five values must stay in declared order, with employee last.
            Dim results() As Object = Me.Invoke("fensavo_update_tool_machine_setting_tool_type_property_with_timestamp_16_1_121", New Object() {company_id, company_key, data, timestamp, employee})
            ' A server fault is raised as an exception from Invoke before this cast runs. Here
            ' element 0 is converted, and Nothing becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_tool_machine_setting_tool_type_property_with_timestamp_16_1_121(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String, ByVal employee As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same five values in the same order as the blocking call. The returned
            ' IAsyncResult is the only handle the matching End method accepts.
            Return Me.BeginInvoke("fensavo_update_tool_machine_setting_tool_type_property_with_timestamp_16_1_121", New Object() {company_id, company_key, data, timestamp, employee}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_tool_machine_setting_tool_type_property_with_timestamp_16_1_121(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Waits for the request begun by
            ' Beginfensavo_update_tool_machine_setting_tool_type_property_with_timestamp_16_1_121
            ' to complete, and rethrows any error it met.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 holds the Boolean reply. The conversion gives False when the value is
            ' Nothing.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_tool_machine_setting_tool_type_property_with_timestamp_16_1_121Async(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String, ByVal employee As String)
            ' Forwards to the full overload with a userState of Nothing.
            Me.fensavo_update_tool_machine_setting_tool_type_property_with_timestamp_16_1_121Async(company_id, company_key, data, timestamp, employee, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_tool_machine_setting_tool_type_property_with_timestamp_16_1_121Async(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String, ByVal employee As String, ByVal userState As Object)
            ' Creates the shared completion delegate for this operation once; concurrent Async
            ' calls reuse the same instance.
            If (Me.fensavo_update_tool_machine_setting_tool_type_property_with_timestamp_16_1_121OperationCompleted Is Nothing) Then
                ' Binds it to the handler that raises
                ' fensavo_update_tool_machine_setting_tool_type_property_with_timestamp_16_1_121Completed.
                Me.fensavo_update_tool_machine_setting_tool_type_property_with_timestamp_16_1_121OperationCompleted = AddressOf Me.Onfensavo_update_tool_machine_setting_tool_type_property_with_timestamp_16_1_121OperationCompleted
            End If
            ' Starts the call without blocking. The employee value travels as the fifth element,
            ' exactly as in the blocking and Begin forms.
            Me.InvokeAsync("fensavo_update_tool_machine_setting_tool_type_property_with_timestamp_16_1_121", New Object() {company_id, company_key, data, timestamp, employee}, Me.fensavo_update_tool_machine_setting_tool_type_property_with_timestamp_16_1_121OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished Async call with that call's completion data.
        ''' </summary>
        Private Sub Onfensavo_update_tool_machine_setting_tool_type_property_with_timestamp_16_1_121OperationCompleted(ByVal arg As Object)
            ' Does nothing when no handler is subscribed, so a call whose completion goes
            ' unobserved also leaves its Error unseen.
            If (Not (Me.fensavo_update_tool_machine_setting_tool_type_property_with_timestamp_16_1_121CompletedEvent) Is Nothing) Then
                ' Recovers the typed completion data that InvokeAsync passes as Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the result array and status in the operation-specific args type and raises
                ' the event with the proxy as sender.
                RaiseEvent fensavo_update_tool_machine_setting_tool_type_property_with_timestamp_16_1_121Completed(Me, New fensavo_update_tool_machine_setting_tool_type_property_with_timestamp_16_1_121CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.shopfloor.example/ws/Service1/fensavo_set_automatic_stop_reasons_16_1_9"& _ 
            "7", RequestNamespace:="http://www.shopfloor.example/ws/Service1", ResponseNamespace:="http://www.shopfloor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_set_automatic_stop_reasons_16_1_97(ByVal company_id As String, ByVal company_key As String) As Boolean
            ' Only the company pair is sent. The attribute joins "..._16_1_9" and "7" into
            ' "..._16_1_97", so the action ends the same way as the method name given to Invoke.
            Dim results() As Object = Me.Invoke("fensavo_set_automatic_stop_reasons_16_1_97", New Object() {company_id, company_key})
            ' Takes the Boolean from element 0. A Nothing value converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_set_automatic_stop_reasons_16_1_97(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the two-argument request. Keep the returned IAsyncResult for
            ' Endfensavo_set_automatic_stop_reasons_16_1_97.
            Return Me.BeginInvoke("fensavo_set_automatic_stop_reasons_16_1_97", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_set_automatic_stop_reasons_16_1_97(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Blocks until the matching Begin call completes, and rethrows any fault from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same conversion as the blocking form: element 0 becomes a Boolean, and Nothing
            ' becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_set_automatic_stop_reasons_16_1_97Async(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with userState Nothing.
            Me.fensavo_set_automatic_stop_reasons_16_1_97Async(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_set_automatic_stop_reasons_16_1_97Async(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Lazily creates the completion delegate for this operation and keeps it on the
            ' instance.
            If (Me.fensavo_set_automatic_stop_reasons_16_1_97OperationCompleted Is Nothing) Then
                ' Binds the delegate to
                ' Onfensavo_set_automatic_stop_reasons_16_1_97OperationCompleted.
                Me.fensavo_set_automatic_stop_reasons_16_1_97OperationCompleted = AddressOf Me.Onfensavo_set_automatic_stop_reasons_16_1_97OperationCompleted
            End If
            ' Returns at once. The completion delegate later receives results, error, cancel flag
            ' and userState.
            Me.InvokeAsync("fensavo_set_automatic_stop_reasons_16_1_97", New Object() {company_id, company_key}, Me.fensavo_set_automatic_stop_reasons_16_1_97OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges InvokeAsync's untyped completion into the typed Completed event for this
        ''' operation.
        ''' </summary>
        Private Sub Onfensavo_set_automatic_stop_reasons_16_1_97OperationCompleted(ByVal arg As Object)
            ' Skips all work when no handler is attached.
            If (Not (Me.fensavo_set_automatic_stop_reasons_16_1_97CompletedEvent) Is Nothing) Then
                ' Casts the completion data to InvokeCompletedEventArgs to reach Results and
                ' status.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the Completed event with the proxy as sender and the original userState,
                ' so callers can match replies to requests.
                RaiseEvent fensavo_set_automatic_stop_reasons_16_1_97Completed(Me, New fensavo_set_automatic_stop_reasons_16_1_97CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.shopfloor.example/ws/Service1/fensavo_code_performance_deviations", RequestNamespace:="http://www.shopfloor.example/ws/Service1", ResponseNamespace:="http://www.shopfloor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_code_performance_deviations(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal code As String, ByVal status As String, ByVal machine_id As String) As System.Data.DataSet
            ' record_no is sent as an integer element, while the other five values are strings.
            ' The values are passed in the order company_id, company_key, record_no, code, status,
            ' machine_id.
            Dim results() As Object = Me.Invoke("fensavo_code_performance_deviations", New Object() {company_id, company_key, record_no, code, status, machine_id})
            ' The reply is a DataSet. If the service returns no dataset, the conversion yields
            ' Nothing, so callers should test for Nothing before reading Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_code_performance_deviations(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal code As String, ByVal status As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the same six-argument request. The returned handle must go to
            ' Endfensavo_code_performance_deviations.
            Return Me.BeginInvoke("fensavo_code_performance_deviations", New Object() {company_id, company_key, record_no, code, status, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_code_performance_deviations(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the request started by the matching Begin call; errors surface here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 is returned as a DataSet, or Nothing if the reply had none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_code_performance_deviationsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal code As String, ByVal status As String, ByVal machine_id As String)
            ' Forwards with userState Nothing.
            Me.fensavo_code_performance_deviationsAsync(company_id, company_key, record_no, code, status, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_code_performance_deviationsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal code As String, ByVal status As String, ByVal machine_id As String, ByVal userState As Object)
            ' Creates the completion delegate for this operation only on the first Async call.
            If (Me.fensavo_code_performance_deviationsOperationCompleted Is Nothing) Then
                ' Binds it to Onfensavo_code_performance_deviationsOperationCompleted.
                Me.fensavo_code_performance_deviationsOperationCompleted = AddressOf Me.Onfensavo_code_performance_deviationsOperationCompleted
            End If
            ' Starts the call in the background with the six values in declared order.
            Me.InvokeAsync("fensavo_code_performance_deviations", New Object() {company_id, company_key, record_no, code, status, machine_id}, Me.fensavo_code_performance_deviationsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Invoked when an Async call for this operation finishes.
        ''' </summary>
        Private Sub Onfensavo_code_performance_deviationsOperationCompleted(ByVal arg As Object)
            ' With no subscriber on fensavo_code_performance_deviationsCompleted, the reply is
            ' dropped without building event args.
            If (Not (Me.fensavo_code_performance_deviationsCompletedEvent) Is Nothing) Then
                ' Casts the incoming Object back to the completion data InvokeAsync produced.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Packs results and status into the typed args, whose result is the DataSet from
                ' element 0, and raises the event.
                RaiseEvent fensavo_code_performance_deviationsCompleted(Me, New fensavo_code_performance_deviationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.shopfloor.example/ws/Service1/fensavo_workorder_materials_generic", RequestNamespace:="http://www.shopfloor.example/ws/Service1", ResponseNamespace:="http://www.shopfloor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_workorder_materials_generic(ByVal Company_id As String, ByVal Company_key As String, ByVal strMaterial_card_no As String, ByVal strLast_wo_selected As String, ByVal strLast_op_selected As String, ByVal strMachine_id As String, ByVal strLast_ManufactOrderLineNo As String, ByVal intP_order As Integer) As System.Data.DataSet
            ' Eight values are sent, with intP_order as the only integer. In wrapped literal
            ' style, the parameter names become element names in the request, so renaming
            ' Company_id, strMaterial_card_no and the others changes what the server receives.
            Dim results() As Object = Me.Invoke("fensavo_workorder_materials_generic", New Object() {Company_id, Company_key, strMaterial_card_no, strLast_wo_selected, strLast_op_selected, strMachine_id, strLast_ManufactOrderLineNo, intP_order})
            ' Returns the reply as a DataSet. The value is Nothing if the service returned none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_workorder_materials_generic(ByVal Company_id As String, ByVal Company_key As String, ByVal strMaterial_card_no As String, ByVal strLast_wo_selected As String, ByVal strLast_op_selected As String, ByVal strMachine_id As String, ByVal strLast_ManufactOrderLineNo As String, ByVal intP_order As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same eight values in the same order as the blocking call, followed by the callback
            ' and caller state.
            Return Me.BeginInvoke("fensavo_workorder_materials_generic", New Object() {Company_id, Company_key, strMaterial_card_no, strLast_wo_selected, strLast_op_selected, strMachine_id, strLast_ManufactOrderLineNo, intP_order}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_workorder_materials_generic(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the matching Begin call completes, then returns or throws.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Converts element 0 to a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_workorder_materials_genericAsync(ByVal Company_id As String, ByVal Company_key As String, ByVal strMaterial_card_no As String, ByVal strLast_wo_selected As String, ByVal strLast_op_selected As String, ByVal strMachine_id As String, ByVal strLast_ManufactOrderLineNo As String, ByVal intP_order As Integer)
            ' Forwards with userState Nothing.
            Me.fensavo_workorder_materials_genericAsync(Company_id, Company_key, strMaterial_card_no, strLast_wo_selected, strLast_op_selected, strMachine_id, strLast_ManufactOrderLineNo, intP_order, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_workorder_materials_genericAsync(ByVal Company_id As String, ByVal Company_key As String, ByVal strMaterial_card_no As String, ByVal strLast_wo_selected As String, ByVal strLast_op_selected As String, ByVal strMachine_id As String, ByVal strLast_ManufactOrderLineNo As String, ByVal intP_order As Integer, ByVal userState As Object)
            ' The completion delegate is created once and cached on the proxy.
            If (Me.fensavo_workorder_materials_genericOperationCompleted Is Nothing) Then
                ' Binds it to Onfensavo_workorder_materials_genericOperationCompleted.
                Me.fensavo_workorder_materials_genericOperationCompleted = AddressOf Me.Onfensavo_workorder_materials_genericOperationCompleted
            End If
            ' Non-blocking form; argument order matches the blocking call exactly.
            Me.InvokeAsync("fensavo_workorder_materials_generic", New Object() {Company_id, Company_key, strMaterial_card_no, strLast_wo_selected, strLast_op_selected, strMachine_id, strLast_ManufactOrderLineNo, intP_order}, Me.fensavo_workorder_materials_genericOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives completion data for fensavo_workorder_materials_generic Async calls.
        ''' </summary>
        Private Sub Onfensavo_workorder_materials_genericOperationCompleted(ByVal arg As Object)
            ' Returns without doing anything if no handler is attached to
            ' fensavo_workorder_materials_genericCompleted.
            If (Not (Me.fensavo_workorder_materials_genericCompletedEvent) Is Nothing) Then
                ' Casts to InvokeCompletedEventArgs to reach Results, Error, Cancelled and
                ' UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed event carrying the reply array and call status.
                RaiseEvent fensavo_workorder_materials_genericCompleted(Me, New fensavo_workorder_materials_genericCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.shopfloor.example/ws/Service1/fensavo_report_SF61_target_qty", RequestNamespace:="http://www.shopfloor.example/ws/Service1", ResponseNamespace:="http://www.shopfloor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_SF61_target_qty(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal ManufactOrderNo As String, ByVal ManufactOrderRow As String, ByVal ManufactOrderLineNo As String, ByVal dblTarget_qty As Double) As String
            ' dblTarget_qty is written as a double and the order identifiers as strings. Unlike
            ' the flag-returning calls, this one returns the service's reply text.
            Dim results() As Object = Me.Invoke("fensavo_report_SF61_target_qty", New Object() {company_id, company_key, machine_id, card_no, ManufactOrderNo, ManufactOrderRow, ManufactOrderLineNo, dblTarget_qty})
            ' Converts element 0 to String. An absent value stays Nothing rather than becoming an
            ' empty string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_report_SF61_target_qty(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal ManufactOrderNo As String, ByVal ManufactOrderRow As String, ByVal ManufactOrderLineNo As String, ByVal dblTarget_qty As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the eight-argument request without waiting. The result is read with
            ' Endfensavo_report_SF61_target_qty.
            Return Me.BeginInvoke("fensavo_report_SF61_target_qty", New Object() {company_id, company_key, machine_id, card_no, ManufactOrderNo, ManufactOrderRow, ManufactOrderLineNo, dblTarget_qty}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_report_SF61_target_qty(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for the matching Begin call and rethrows any error from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the reply string from element 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_SF61_target_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal ManufactOrderNo As String, ByVal ManufactOrderRow As String, ByVal ManufactOrderLineNo As String, ByVal dblTarget_qty As Double)
            ' Forwards with userState Nothing.
            Me.fensavo_report_SF61_target_qtyAsync(company_id, company_key, machine_id, card_no, ManufactOrderNo, ManufactOrderRow, ManufactOrderLineNo, dblTarget_qty, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_SF61_target_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal ManufactOrderNo As String, ByVal ManufactOrderRow As String, ByVal ManufactOrderLineNo As String, ByVal dblTarget_qty As Double, ByVal userState As Object)
            ' Creates the completion delegate once per proxy instance.
            If (Me.fensavo_report_SF61_target_qtyOperationCompleted Is Nothing) Then
                ' Binds it to Onfensavo_report_SF61_target_qtyOperationCompleted.
                Me.fensavo_report_SF61_target_qtyOperationCompleted = AddressOf Me.Onfensavo_report_SF61_target_qtyOperationCompleted
            End If
            ' Non-blocking form with the same eight values in the same order.
            Me.InvokeAsync("fensavo_report_SF61_target_qty", New Object() {company_id, company_key, machine_id, card_no, ManufactOrderNo, ManufactOrderRow, ManufactOrderLineNo, dblTarget_qty}, Me.fensavo_report_SF61_target_qtyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an Async fensavo_report_SF61_target_qty call completes.
        ''' </summary>
        Private Sub Onfensavo_report_SF61_target_qtyOperationCompleted(ByVal arg As Object)
            ' Skips work when fensavo_report_SF61_target_qtyCompleted has no handlers.
            If (Not (Me.fensavo_report_SF61_target_qtyCompletedEvent) Is Nothing) Then
                ' Recovers the typed completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event so handlers get the reply string along with error and cancel
                ' status.
                RaiseEvent fensavo_report_SF61_target_qtyCompleted(Me, New fensavo_report_SF61_target_qtyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.shopfloor.example/ws/Service1/fensavo_get_failed_pallet_flag_erp_transfer", RequestNamespace:="http://www.shopfloor.example/ws/Service1", ResponseNamespace:="http://www.shopfloor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_failed_pallet_flag_erp_transfer(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only the company pair is sent, and the reply is a DataSet of rows from the service.
            Dim results() As Object = Me.Invoke("fensavo_get_failed_pallet_flag_erp_transfer", New Object() {company_id, company_key})
            ' Returns element 0 as a DataSet, or Nothing if the service returned none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_failed_pallet_flag_erp_transfer(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the two-argument request. Keep the handle for
            ' Endfensavo_get_failed_pallet_flag_erp_transfer.
            Return Me.BeginInvoke("fensavo_get_failed_pallet_flag_erp_transfer", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_failed_pallet_flag_erp_transfer(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the matching Begin call finishes; faults are thrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Converts element 0 to a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_failed_pallet_flag_erp_transferAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with userState Nothing.
            Me.fensavo_get_failed_pallet_flag_erp_transferAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_failed_pallet_flag_erp_transferAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Lazily creates and caches the completion delegate for this operation.
            If (Me.fensavo_get_failed_pallet_flag_erp_transferOperationCompleted Is Nothing) Then
                ' Binds it to Onfensavo_get_failed_pallet_flag_erp_transferOperationCompleted.
                Me.fensavo_get_failed_pallet_flag_erp_transferOperationCompleted = AddressOf Me.Onfensavo_get_failed_pallet_flag_erp_transferOperationCompleted
            End If
            ' Starts the request without blocking; the reply arrives through the delegate.
            Me.InvokeAsync("fensavo_get_failed_pallet_flag_erp_transfer", New Object() {company_id, company_key}, Me.fensavo_get_failed_pallet_flag_erp_transferOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the untyped completion into fensavo_get_failed_pallet_flag_erp_transferCompleted.
        ''' </summary>
        Private Sub Onfensavo_get_failed_pallet_flag_erp_transferOperationCompleted(ByVal arg As Object)
            ' Does nothing when no handler is attached.
            If (Not (Me.fensavo_get_failed_pallet_flag_erp_transferCompletedEvent) Is Nothing) Then
                ' Casts the completion object to reach its result array and status.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with the DataSet reply, error, cancel flag and userState.
                RaiseEvent fensavo_get_failed_pallet_flag_erp_transferCompleted(Me, New fensavo_get_failed_pallet_flag_erp_transferCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.shopfloor.example/ws/Service1/fensavo_retry_pallet_flag_erp_transfer", RequestNamespace:="http://www.shopfloor.example/ws/Service1", ResponseNamespace:="http://www.shopfloor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_retry_pallet_flag_erp_transfer(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
            ' Sends the company pair and an integer record_no, and returns the service's Boolean
            ' answer.
            Dim results() As Object = Me.Invoke("fensavo_retry_pallet_flag_erp_transfer", New Object() {company_id, company_key, record_no})
            ' Element 0 becomes a Boolean, and Nothing becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_retry_pallet_flag_erp_transfer(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the three-argument request; the handle must go to
            ' Endfensavo_retry_pallet_flag_erp_transfer.
            Return Me.BeginInvoke("fensavo_retry_pallet_flag_erp_transfer", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_retry_pallet_flag_erp_transfer(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Waits for the matching Begin call and surfaces any error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the Boolean from element 0.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_retry_pallet_flag_erp_transferAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            ' Forwards with userState Nothing.
            Me.fensavo_retry_pallet_flag_erp_transferAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_retry_pallet_flag_erp_transferAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' Creates the completion delegate only on first use.
            If (Me.fensavo_retry_pallet_flag_erp_transferOperationCompleted Is Nothing) Then
                ' Binds it to Onfensavo_retry_pallet_flag_erp_transferOperationCompleted.
                Me.fensavo_retry_pallet_flag_erp_transferOperationCompleted = AddressOf Me.Onfensavo_retry_pallet_flag_erp_transferOperationCompleted
            End If
            ' Starts the call without blocking; record_no stays third, as in the other forms.
            Me.InvokeAsync("fensavo_retry_pallet_flag_erp_transfer", New Object() {company_id, company_key, record_no}, Me.fensavo_retry_pallet_flag_erp_transferOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion of Async fensavo_retry_pallet_flag_erp_transfer calls.
        ''' </summary>
        Private Sub Onfensavo_retry_pallet_flag_erp_transferOperationCompleted(ByVal arg As Object)
            ' Returns early when fensavo_retry_pallet_flag_erp_transferCompleted has no
            ' subscribers.
            If (Not (Me.fensavo_retry_pallet_flag_erp_transferCompletedEvent) Is Nothing) Then
                ' Casts to InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed event carrying the Boolean reply and status.
                RaiseEvent fensavo_retry_pallet_flag_erp_transferCompleted(Me, New fensavo_retry_pallet_flag_erp_transferCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.shopfloor.example/ws/Service1/fensavo_remove_pallet_flag_erp_transfer", RequestNamespace:="http://www.shopfloor.example/ws/Service1", ResponseNamespace:="http://www.shopfloor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_remove_pallet_flag_erp_transfer(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal user_name As String) As Boolean
            ' Sends record_no with the user_name string as the fourth value; the reply is a
            ' Boolean.
            Dim results() As Object = Me.Invoke("fensavo_remove_pallet_flag_erp_transfer", New Object() {company_id, company_key, record_no, user_name})
            ' Converts element 0 to Boolean, and Nothing gives False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_remove_pallet_flag_erp_transfer(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal user_name As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the four-argument request. The returned handle is what
            ' Endfensavo_remove_pallet_flag_erp_transfer expects.
            Return Me.BeginInvoke("fensavo_remove_pallet_flag_erp_transfer", New Object() {company_id, company_key, record_no, user_name}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_remove_pallet_flag_erp_transfer(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Blocks until the matching Begin call completes and rethrows its error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the Boolean from element 0.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_remove_pallet_flag_erp_transferAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal user_name As String)
            ' Forwards with userState Nothing.
            Me.fensavo_remove_pallet_flag_erp_transferAsync(company_id, company_key, record_no, user_name, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_remove_pallet_flag_erp_transferAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal user_name As String, ByVal userState As Object)
            ' Creates the completion delegate once and keeps it for later calls.
            If (Me.fensavo_remove_pallet_flag_erp_transferOperationCompleted Is Nothing) Then
                ' Binds it to Onfensavo_remove_pallet_flag_erp_transferOperationCompleted.
                Me.fensavo_remove_pallet_flag_erp_transferOperationCompleted = AddressOf Me.Onfensavo_remove_pallet_flag_erp_transferOperationCompleted
            End If
            ' Non-blocking form; values are sent in the same order as the blocking call.
            Me.InvokeAsync("fensavo_remove_pallet_flag_erp_transfer", New Object() {company_id, company_key, record_no, user_name}, Me.fensavo_remove_pallet_flag_erp_transferOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an Async fensavo_remove_pallet_flag_erp_transfer call finishes.
        ''' </summary>
        Private Sub Onfensavo_remove_pallet_flag_erp_transferOperationCompleted(ByVal arg As Object)
            ' Skips work when no handler is attached.
            If (Not (Me.fensavo_remove_pallet_flag_erp_transferCompletedEvent) Is Nothing) Then
                ' Recovers the typed completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises fensavo_remove_pallet_flag_erp_transferCompleted with the reply and
                ' status.
                RaiseEvent fensavo_remove_pallet_flag_erp_transferCompleted(Me, New fensavo_remove_pallet_flag_erp_transferCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.shopfloor.example/ws/Service1/fensavo_get_failed_material_erp_transfer", RequestNamespace:="http://www.shopfloor.example/ws/Service1", ResponseNamespace:="http://www.shopfloor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_failed_material_erp_transfer(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Sends only the company pair and returns the service's rows as a DataSet.
            Dim results() As Object = Me.Invoke("fensavo_get_failed_material_erp_transfer", New Object() {company_id, company_key})
            ' Converts element 0 to a DataSet, or Nothing if none came back.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_failed_material_erp_transfer(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the two-argument request. Pass the handle to
            ' Endfensavo_get_failed_material_erp_transfer.
            Return Me.BeginInvoke("fensavo_get_failed_material_erp_transfer", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_failed_material_erp_transfer(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the matching Begin call; faults surface here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns element 0 as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_failed_material_erp_transferAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards to the overload that takes a userState, passing Nothing.
            Me.fensavo_get_failed_material_erp_transferAsync(company_id, company_key, Nothing)
        End Sub
        
    End Class
    
End Namespace
