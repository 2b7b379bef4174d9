' Extends the SOAP client proxy with calls that start monitoring of a work order, end every
' running order on a machine, save a print job, create planned material records when a work order
' starts, start or stop a single work order, save machine stop reasons, and fetch report and
' stop-reason data sets. Most operations come in three forms: a blocking call, a Begin/End pair
' built on IAsyncResult, and event-based Async overloads whose completion goes through a private
' handler that raises a typed Completed event. Every form of one operation passes the same
' operation name and the same ordered argument array. Because of that, the SOAP action, namespaces
' and element names come from the attribute and signature of the synchronous method. Each Async
' overload stores its completion delegate in a per-operation field the first time it runs, and
' later calls on the same proxy instance reuse it.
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
        Public Overloads Sub fensavo_perform_SF170Async(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The completion delegate is created only on the first asynchronous call and then kept
            ' in this field. Later calls on the same instance reuse that one delegate instead of
            ' allocating a new one each time.
            If (Me.fensavo_perform_SF170OperationCompleted Is Nothing) Then
                ' AddressOf binds the handler to this instance, so the Completed event is raised
                ' from the same proxy object the caller subscribed to.
                Me.fensavo_perform_SF170OperationCompleted = AddressOf Me.Onfensavo_perform_SF170OperationCompleted
            End If
            ' InvokeAsync returns at once. The framework deserializes the response in the
            ' background and calls the stored delegate on the synchronization context captured
            ' here, for example a form's UI thread. userState tags the call so the handler can
            ' match it and so CancelAsync can target it. Two pending calls must not share the same
            ' non-Nothing userState, or the framework rejects the second one.
            Me.InvokeAsync("fensavo_perform_SF170", New Object() {company_id, company_key}, Me.fensavo_perform_SF170OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the framework's completion notice for this operation and turns it into the
        ''' operation's typed Completed event.
        ''' </summary>
        Private Sub Onfensavo_perform_SF170OperationCompleted(ByVal arg As Object)
            ' The event's backing field is Nothing when no handler is attached, so the args object
            ' is only built when someone will see it. With no subscriber, the result and any error
            ' of the call are dropped without notice.
            If (Not (Me.fensavo_perform_SF170CompletedEvent) Is Nothing) Then
                ' The framework passes InvokeCompletedEventArgs for calls started through
                ' InvokeAsync, so this narrowing cast holds for every call the Async method above
                ' starts.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are handed on unchanged. Handlers should
                ' check Error and Cancelled before relying on the result.
                RaiseEvent fensavo_perform_SF170Completed(Me, New fensavo_perform_SF170CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_start_Monitor_work_order", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_start_Monitor_work_order(ByVal company_id As String, ByVal company_key As String, ByVal op_card_no As String, ByVal machine_id As String) As <System.Xml.Serialization.XmlElementAttribute("return")> Boolean
            ' Invoke blocks the calling thread until the server answers. The array is matched to
            ' the declared parameters by position, so its order must stay company_id, company_key,
            ' op_card_no, machine_id. A SOAP fault from the server is thrown here as a
            ' SoapException.
            Dim results() As Object = Me.Invoke("fensavo_start_Monitor_work_order", New Object() {company_id, company_key, op_card_no, machine_id})
            ' Slot 0 holds the value of the response element named return. Further slots would
            ' carry ByRef outputs, and this operation declares none.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_start_Monitor_work_order(ByVal company_id As String, ByVal company_key As String, ByVal op_card_no As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same request without blocking. The returned IAsyncResult must later be
            ' passed to the matching End function, which is where the boolean and any error come
            ' out.
            Return Me.BeginInvoke("fensavo_start_Monitor_work_order", New Object() {company_id, company_key, op_card_no, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_start_Monitor_work_order(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke waits if the call has not finished yet and rethrows any transport or SOAP
            ' error from the request. Failures therefore surface here, not in the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unpacked exactly like the synchronous form: the first slot is the boolean return
            ' element.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_start_Monitor_work_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal op_card_no As String, ByVal machine_id As String)
            ' Forwards with Nothing as userState. The handler then sees Nothing in UserState, and
            ' this particular call cannot be singled out with CancelAsync.
            Me.fensavo_start_Monitor_work_orderAsync(company_id, company_key, op_card_no, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_start_Monitor_work_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal op_card_no As String, ByVal machine_id As String, ByVal userState As Object)
            ' This per-operation field stays set for the lifetime of the proxy once the first
            ' asynchronous start has filled it.
            If (Me.fensavo_start_Monitor_work_orderOperationCompleted Is Nothing) Then
                ' The same handler serves every asynchronous start of this operation. Individual
                ' calls are told apart only by their userState.
                Me.fensavo_start_Monitor_work_orderOperationCompleted = AddressOf Me.Onfensavo_start_Monitor_work_orderOperationCompleted
            End If
            ' The same four values in the same order as the synchronous call, so both forms put
            ' identical XML on the wire.
            Me.InvokeAsync("fensavo_start_Monitor_work_order", New Object() {company_id, company_key, op_card_no, machine_id}, Me.fensavo_start_Monitor_work_orderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the start-monitor operation. It runs on the context captured when
        ''' the Async overload was called.
        ''' </summary>
        Private Sub Onfensavo_start_Monitor_work_orderOperationCompleted(ByVal arg As Object)
            ' Skips building event args when nothing is subscribed, so a call started without a
            ' handler finishes silently, even if it failed.
            If (Not (Me.fensavo_start_Monitor_work_orderCompletedEvent) Is Nothing) Then
                ' The completion notice arrives as Object and is narrowed to
                ' InvokeCompletedEventArgs before its parts are forwarded.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The boolean answer stays inside Results. Error is filled instead when the
                ' request faulted or the transport failed.
                RaiseEvent fensavo_start_Monitor_work_orderCompleted(Me, New fensavo_start_Monitor_work_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_SF170_end_all_running_orders_by_" & _ 
            "machine_id", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_SF170_end_all_running_orders_by_machine_id(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String) As <System.Xml.Serialization.XmlElementAttribute("return")> Boolean
            ' With the wrapped parameter style, each parameter name becomes a child element name
            ' of the request. Renaming strMachine_id in this signature would change the XML the
            ' server receives.
            Dim results() As Object = Me.Invoke("fensavo_SF170_end_all_running_orders_by_machine_id", New Object() {company_id, company_key, strMachine_id})
            ' The returned flag comes straight from the return element. What False means is
            ' decided entirely by the server.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_SF170_end_all_running_orders_by_machine_id(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The same three values are passed in the same order as in the synchronous form. The
            ' element name for the machine is strMachine_id here, while
            ' fensavo_start_Monitor_work_order uses machine_id. The server sees these as different
            ' elements.
            Return Me.BeginInvoke("fensavo_SF170_end_all_running_orders_by_machine_id", New Object() {company_id, company_key, strMachine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_SF170_end_all_running_orders_by_machine_id(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Blocks until the request begun with Begin finishes, then rethrows any fault from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 is the return element, cast to Boolean just as in the synchronous call.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_SF170_end_all_running_orders_by_machine_idAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String)
            ' Forwards with Nothing as userState. Several such calls may be outstanding at once,
            ' but none of them can be cancelled one by one.
            Me.fensavo_SF170_end_all_running_orders_by_machine_idAsync(company_id, company_key, strMachine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_SF170_end_all_running_orders_by_machine_idAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal userState As Object)
            ' This field is separate from the one used by the start-monitor operation, so each
            ' operation keeps its own completion delegate.
            If (Me.fensavo_SF170_end_all_running_orders_by_machine_idOperationCompleted Is Nothing) Then
                ' Binds the handler that raises the end-all-running-orders Completed event.
                Me.fensavo_SF170_end_all_running_orders_by_machine_idOperationCompleted = AddressOf Me.Onfensavo_SF170_end_all_running_orders_by_machine_idOperationCompleted
            End If
            ' Three values, in the order company_id, company_key, strMachine_id, matching the
            ' synchronous signature the serializer reads.
            Me.InvokeAsync("fensavo_SF170_end_all_running_orders_by_machine_id", New Object() {company_id, company_key, strMachine_id}, Me.fensavo_SF170_end_all_running_orders_by_machine_idOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ending all running orders on a machine.
        ''' </summary>
        Private Sub Onfensavo_SF170_end_all_running_orders_by_machine_idOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event args and no event, so the outcome of the call is lost.
            If (Not (Me.fensavo_SF170_end_all_running_orders_by_machine_idCompletedEvent) Is Nothing) Then
                ' The cast works because InvokeAsync always hands its own completion args to this
                ' handler.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args carry the boolean result together with the error, cancel flag and
                ' user state of the call.
                RaiseEvent fensavo_SF170_end_all_running_orders_by_machine_idCompleted(Me, New fensavo_SF170_end_all_running_orders_by_machine_idCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_generic_print_job", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_generic_print_job(ByVal company_id As String, ByVal company_key As String, ByVal printer_name As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal data As Byte(), ByVal path As String, ByVal copies As Integer) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' The base64Binary attribute makes data travel as base64 text; for example, a 3-byte
            ' array becomes 4 base64 characters. Begin and Async pass the same operation name, so
            ' they read this method's metadata and encode the bytes the same way. copies is
            ' written as an integer element.
            Dim results() As Object = Me.Invoke("fensavo_save_generic_print_job", New Object() {company_id, company_key, printer_name, data, path, copies})
            ' The answer is free text, not a flag, so callers must interpret its content. If slot
            ' 0 is Nothing, the cast returns Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_save_generic_print_job(ByVal company_id As String, ByVal company_key As String, ByVal printer_name As String, ByVal data() As Byte, ByVal path As String, ByVal copies As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' data carries no base64 attribute on this signature. The serializer still uses the
            ' synchronous method's declaration, so the encoding does not change.
            Return Me.BeginInvoke("fensavo_save_generic_print_job", New Object() {company_id, company_key, printer_name, data, path, copies}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_save_generic_print_job(ByVal asyncResult As System.IAsyncResult) As String
            ' Any fault from the print-job request is raised here rather than in the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 holds the string return element.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_generic_print_jobAsync(ByVal company_id As String, ByVal company_key As String, ByVal printer_name As String, ByVal data() As Byte, ByVal path As String, ByVal copies As Integer)
            ' Forwards with Nothing as userState, which the Completed handler will see in
            ' UserState.
            Me.fensavo_save_generic_print_jobAsync(company_id, company_key, printer_name, data, path, copies, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_generic_print_jobAsync(ByVal company_id As String, ByVal company_key As String, ByVal printer_name As String, ByVal data() As Byte, ByVal path As String, ByVal copies As Integer, ByVal userState As Object)
            ' The per-operation completion delegate is set on the first asynchronous print-job
            ' call and kept afterwards.
            If (Me.fensavo_save_generic_print_jobOperationCompleted Is Nothing) Then
                ' Binds the handler that raises the print-job Completed event.
                Me.fensavo_save_generic_print_jobOperationCompleted = AddressOf Me.Onfensavo_save_generic_print_jobOperationCompleted
            End If
            ' Six values in declared order. Swapping path and printer_name would send each value
            ' under the other's element name, and the server could not tell.
            Me.InvokeAsync("fensavo_save_generic_print_job", New Object() {company_id, company_key, printer_name, data, path, copies}, Me.fensavo_save_generic_print_jobOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the print-job operation.
        ''' </summary>
        Private Sub Onfensavo_save_generic_print_jobOperationCompleted(ByVal arg As Object)
            ' Nothing is raised, and the string result is dropped, when no handler is attached.
            If (Not (Me.fensavo_save_generic_print_jobCompletedEvent) Is Nothing) Then
                ' Narrows the completion notice so its parts can be forwarded.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The string answer stays in Results. Handlers should test Error and Cancelled
                ' before reading it.
                RaiseEvent fensavo_save_generic_print_jobCompleted(Me, New fensavo_save_generic_print_jobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_planned_wo_material_record" & _ 
            "s_at_wo_start", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_planned_wo_material_records_at_wo_start(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strWO As String, ByVal op_no As Integer, ByVal strErp_system As String, ByVal strCard_no As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Seven values in declared order. op_no is the only Integer and is written as an
            ' integer element. Moving it within the array would pair values with the wrong element
            ' names or fail to serialize.
            Dim results() As Object = Me.Invoke("fensavo_create_planned_wo_material_records_at_wo_start", New Object() {company_id, company_key, strMachine_id, strWO, op_no, strErp_system, strCard_no})
            ' The server's reply comes back as text. The cast leaves Nothing as Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_create_planned_wo_material_records_at_wo_start(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strWO As String, ByVal op_no As Integer, ByVal strErp_system As String, ByVal strCard_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same seven values as the synchronous form. The result is collected only through the
            ' matching End function.
            Return Me.BeginInvoke("fensavo_create_planned_wo_material_records_at_wo_start", New Object() {company_id, company_key, strMachine_id, strWO, op_no, strErp_system, strCard_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_create_planned_wo_material_records_at_wo_start(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for completion and rethrows any SOAP or transport error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 holds the string return element.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_planned_wo_material_records_at_wo_startAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strWO As String, ByVal op_no As Integer, ByVal strErp_system As String, ByVal strCard_no As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_create_planned_wo_material_records_at_wo_startAsync(company_id, company_key, strMachine_id, strWO, op_no, strErp_system, strCard_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_planned_wo_material_records_at_wo_startAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strWO As String, ByVal op_no As Integer, ByVal strErp_system As String, ByVal strCard_no As String, ByVal userState As Object)
            ' The completion delegate is cached on the first asynchronous call for this operation.
            If (Me.fensavo_create_planned_wo_material_records_at_wo_startOperationCompleted Is Nothing) Then
                ' Binds the handler that raises this operation's Completed event.
                Me.fensavo_create_planned_wo_material_records_at_wo_startOperationCompleted = AddressOf Me.Onfensavo_create_planned_wo_material_records_at_wo_startOperationCompleted
            End If
            ' The argument array is identical to the synchronous call, so the request XML matches
            ' it element for element.
            Me.InvokeAsync("fensavo_create_planned_wo_material_records_at_wo_start", New Object() {company_id, company_key, strMachine_id, strWO, op_no, strErp_system, strCard_no}, Me.fensavo_create_planned_wo_material_records_at_wo_startOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for creating planned material records at work-order start.
        ''' </summary>
        Private Sub Onfensavo_create_planned_wo_material_records_at_wo_startOperationCompleted(ByVal arg As Object)
            ' Skips the event, and any error the call produced, when nobody has subscribed.
            If (Not (Me.fensavo_create_planned_wo_material_records_at_wo_startCompletedEvent) Is Nothing) Then
                ' Narrows the completion notice before forwarding its parts.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the string result, error, cancel flag and user state unchanged.
                RaiseEvent fensavo_create_planned_wo_material_records_at_wo_startCompleted(Me, New fensavo_create_planned_wo_material_records_at_wo_startCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_TAK_data_pivot_graph", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_TAK_data_pivot_graph(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal strFom_shift As String, ByVal strTom_shift As String, ByVal strOrder_by_criteria As String, ByVal group_by As Integer) As <System.Xml.Serialization.XmlElementAttribute("return")> System.Data.DataSet
            ' Seven values. group_by is the only Integer, and the shift range and ordering
            ' criterion travel as plain strings. The client does no checking on them, so format
            ' rules are entirely the server's.
            Dim results() As Object = Me.Invoke("fensavo_report_TAK_data_pivot_graph", New Object() {company_id, company_key, username, strFom_shift, strTom_shift, strOrder_by_criteria, group_by})
            ' The DataSet is rebuilt on the client from the schema and rows inside the return
            ' element. The cast returns Nothing if slot 0 is Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_report_TAK_data_pivot_graph(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal strFom_shift As String, ByVal strTom_shift As String, ByVal strOrder_by_criteria As String, ByVal group_by As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the report request without blocking. The DataSet is obtained through the End
            ' function.
            Return Me.BeginInvoke("fensavo_report_TAK_data_pivot_graph", New Object() {company_id, company_key, username, strFom_shift, strTom_shift, strOrder_by_criteria, group_by}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_report_TAK_data_pivot_graph(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any error from the report request and waits if it is still running.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same DataSet unpacking as the synchronous form.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_TAK_data_pivot_graphAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal strFom_shift As String, ByVal strTom_shift As String, ByVal strOrder_by_criteria As String, ByVal group_by As Integer)
            ' Forwards with Nothing as userState.
            Me.fensavo_report_TAK_data_pivot_graphAsync(company_id, company_key, username, strFom_shift, strTom_shift, strOrder_by_criteria, group_by, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_TAK_data_pivot_graphAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal strFom_shift As String, ByVal strTom_shift As String, ByVal strOrder_by_criteria As String, ByVal group_by As Integer, ByVal userState As Object)
            ' The report's completion delegate is created on the first Async call and reused after
            ' that.
            If (Me.fensavo_report_TAK_data_pivot_graphOperationCompleted Is Nothing) Then
                ' Binds the handler that raises the report Completed event.
                Me.fensavo_report_TAK_data_pivot_graphOperationCompleted = AddressOf Me.Onfensavo_report_TAK_data_pivot_graphOperationCompleted
            End If
            ' Seven values in declared order. Their positions must match the parameter list the
            ' serializer reads.
            Me.InvokeAsync("fensavo_report_TAK_data_pivot_graph", New Object() {company_id, company_key, username, strFom_shift, strTom_shift, strOrder_by_criteria, group_by}, Me.fensavo_report_TAK_data_pivot_graphOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the pivot-graph report.
        ''' </summary>
        Private Sub Onfensavo_report_TAK_data_pivot_graphOperationCompleted(ByVal arg As Object)
            ' A report fetched with no subscriber is discarded.
            If (Not (Me.fensavo_report_TAK_data_pivot_graphCompletedEvent) Is Nothing) Then
                ' Narrows the completion notice before its parts are forwarded.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet travels inside Results, next to the error, cancel flag and user
                ' state.
                RaiseEvent fensavo_report_TAK_data_pivot_graphCompleted(Me, New fensavo_report_TAK_data_pivot_graphCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_machine_eff_week_16_1_27", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_machine_eff_week_16_1_27(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal group_by_time As Integer, ByVal group_by_object As Integer, ByVal production_time As Integer, ByVal from_availability_level As Integer, ByVal to_availability_level As Integer) As <System.Xml.Serialization.XmlElementAttribute("return")> System.Data.DataSet
            ' Nineteen values: the two credentials, then twelve strings forming five from/to
            ' ranges plus start and stop dates, then five integers. The dates are strings, so
            ' their format is whatever the server accepts; nothing is parsed or checked on the
            ' client.
            Dim results() As Object = Me.Invoke("fensavo_report_machine_eff_week_16_1_27", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, group_by_time, group_by_object, production_time, from_availability_level, to_availability_level})
            ' The efficiency data comes back as a DataSet built from the return element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_report_machine_eff_week_16_1_27(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal group_by_time As Integer, ByVal group_by_object As Integer, ByVal production_time As Integer, ByVal from_availability_level As Integer, ByVal to_availability_level As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same nineteen values in the same order. Dropping or reordering one would shift every
            ' later value onto the wrong element name.
            Return Me.BeginInvoke("fensavo_report_machine_eff_week_16_1_27", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, group_by_time, group_by_object, production_time, from_availability_level, to_availability_level}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_report_machine_eff_week_16_1_27(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the report and rethrows any failure of the request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 holds the DataSet return element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_machine_eff_week_16_1_27Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal group_by_time As Integer, ByVal group_by_object As Integer, ByVal production_time As Integer, ByVal from_availability_level As Integer, ByVal to_availability_level As Integer)
            ' Forwards all nineteen values with Nothing as userState.
            Me.fensavo_report_machine_eff_week_16_1_27Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, group_by_time, group_by_object, production_time, from_availability_level, to_availability_level, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_machine_eff_week_16_1_27Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal group_by_time As Integer, ByVal group_by_object As Integer, ByVal production_time As Integer, ByVal from_availability_level As Integer, ByVal to_availability_level As Integer, ByVal userState As Object)
            ' The completion delegate for this report is cached on first use.
            If (Me.fensavo_report_machine_eff_week_16_1_27OperationCompleted Is Nothing) Then
                ' Binds the handler that raises this report's Completed event.
                Me.fensavo_report_machine_eff_week_16_1_27OperationCompleted = AddressOf Me.Onfensavo_report_machine_eff_week_16_1_27OperationCompleted
            End If
            ' The array order matches the synchronous signature, ending with
            ' to_availability_level.
            Me.InvokeAsync("fensavo_report_machine_eff_week_16_1_27", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, group_by_time, group_by_object, production_time, from_availability_level, to_availability_level}, Me.fensavo_report_machine_eff_week_16_1_27OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the machine-efficiency report.
        ''' </summary>
        Private Sub Onfensavo_report_machine_eff_week_16_1_27OperationCompleted(ByVal arg As Object)
            ' No event and no DataSet are delivered when nothing is subscribed.
            If (Not (Me.fensavo_report_machine_eff_week_16_1_27CompletedEvent) Is Nothing) Then
                ' Narrows the completion notice before forwarding.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the DataSet result and call status unchanged.
                RaiseEvent fensavo_report_machine_eff_week_16_1_27Completed(Me, New fensavo_report_machine_eff_week_16_1_27CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_all_stop_reason_16_1_28", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_all_stop_reason_16_1_28(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason As String) As <System.Xml.Serialization.XmlElementAttribute("return")> System.Data.DataSet
            ' Seven values. choice is the only Integer and goes third. The dates and stop_reason
            ' are strings, passed without any client-side checking.
            Dim results() As Object = Me.Invoke("fensavo_get_all_stop_reason_16_1_28", New Object() {company_id, company_key, choice, machine_id, start_date, stop_date, stop_reason})
            ' The stop-reason rows come back as a DataSet. The cast returns Nothing if slot 0 is
            ' Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_all_stop_reason_16_1_28(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the stop-reason query. Collect the result through the End function.
            Return Me.BeginInvoke("fensavo_get_all_stop_reason_16_1_28", New Object() {company_id, company_key, choice, machine_id, start_date, stop_date, stop_reason}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_all_stop_reason_16_1_28(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any fault from the stop-reason query.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 holds the DataSet return element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_all_stop_reason_16_1_28Async(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_get_all_stop_reason_16_1_28Async(company_id, company_key, choice, machine_id, start_date, stop_date, stop_reason, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_all_stop_reason_16_1_28Async(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason As String, ByVal userState As Object)
            ' The completion delegate for the stop-reason query is set once per proxy instance.
            If (Me.fensavo_get_all_stop_reason_16_1_28OperationCompleted Is Nothing) Then
                ' Binds the handler that raises the stop-reason Completed event.
                Me.fensavo_get_all_stop_reason_16_1_28OperationCompleted = AddressOf Me.Onfensavo_get_all_stop_reason_16_1_28OperationCompleted
            End If
            ' Seven values in the same order as the synchronous signature.
            Me.InvokeAsync("fensavo_get_all_stop_reason_16_1_28", New Object() {company_id, company_key, choice, machine_id, start_date, stop_date, stop_reason}, Me.fensavo_get_all_stop_reason_16_1_28OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the stop-reason query.
        ''' </summary>
        Private Sub Onfensavo_get_all_stop_reason_16_1_28OperationCompleted(ByVal arg As Object)
            ' Results are dropped when no handler is attached.
            If (Not (Me.fensavo_get_all_stop_reason_16_1_28CompletedEvent) Is Nothing) Then
                ' Narrows the completion notice before forwarding.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the DataSet result and call status unchanged.
                RaiseEvent fensavo_get_all_stop_reason_16_1_28Completed(Me, New fensavo_get_all_stop_reason_16_1_28CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_Pyramid_start_and_stop_single_wo", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_Pyramid_start_and_stop_single_wo(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strWO As String, ByVal op_no As Integer, ByVal strErp_system As String, ByVal strCard_no As String, ByVal p_order_no As Integer, ByVal bolStart_wo As Boolean) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' The first seven parameters match
            ' fensavo_create_planned_wo_material_records_at_wo_start in name, type and order.
            ' bolStart_wo is written as an XML boolean.
            Dim results() As Object = Me.Invoke("fensavo_Pyramid_start_and_stop_single_wo", New Object() {company_id, company_key, strMachine_id, strWO, op_no, strErp_system, strCard_no, p_order_no, bolStart_wo})
            ' The server's answer is text. Its meaning for a start compared with a stop is decided
            ' by the server.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_Pyramid_start_and_stop_single_wo(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strWO As String, ByVal op_no As Integer, ByVal strErp_system As String, ByVal strCard_no As String, ByVal p_order_no As Integer, ByVal bolStart_wo As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Nine values ending with bolStart_wo. The same flag selects start or stop as in the
            ' synchronous call.
            Return Me.BeginInvoke("fensavo_Pyramid_start_and_stop_single_wo", New Object() {company_id, company_key, strMachine_id, strWO, op_no, strErp_system, strCard_no, p_order_no, bolStart_wo}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_Pyramid_start_and_stop_single_wo(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for the call and rethrows any error from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 holds the string return element.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_Pyramid_start_and_stop_single_woAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strWO As String, ByVal op_no As Integer, ByVal strErp_system As String, ByVal strCard_no As String, ByVal p_order_no As Integer, ByVal bolStart_wo As Boolean)
            ' Forwards all nine values with Nothing as userState.
            Me.fensavo_Pyramid_start_and_stop_single_woAsync(company_id, company_key, strMachine_id, strWO, op_no, strErp_system, strCard_no, p_order_no, bolStart_wo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_Pyramid_start_and_stop_single_woAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strWO As String, ByVal op_no As Integer, ByVal strErp_system As String, ByVal strCard_no As String, ByVal p_order_no As Integer, ByVal bolStart_wo As Boolean, ByVal userState As Object)
            ' The completion delegate for this operation is cached on the first asynchronous call.
            If (Me.fensavo_Pyramid_start_and_stop_single_woOperationCompleted Is Nothing) Then
                ' Binds the handler that raises this operation's Completed event.
                Me.fensavo_Pyramid_start_and_stop_single_woOperationCompleted = AddressOf Me.Onfensavo_Pyramid_start_and_stop_single_woOperationCompleted
            End If
            ' Nine values in declared order, with p_order_no and bolStart_wo last.
            Me.InvokeAsync("fensavo_Pyramid_start_and_stop_single_wo", New Object() {company_id, company_key, strMachine_id, strWO, op_no, strErp_system, strCard_no, p_order_no, bolStart_wo}, Me.fensavo_Pyramid_start_and_stop_single_woOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for starting or stopping a single work order.
        ''' </summary>
        Private Sub Onfensavo_Pyramid_start_and_stop_single_woOperationCompleted(ByVal arg As Object)
            ' The event is skipped, and its outcome lost, when nothing is subscribed.
            If (Not (Me.fensavo_Pyramid_start_and_stop_single_woCompletedEvent) Is Nothing) Then
                ' Narrows the completion notice before forwarding its parts.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the string result and call status unchanged.
                RaiseEvent fensavo_Pyramid_start_and_stop_single_woCompleted(Me, New fensavo_Pyramid_start_and_stop_single_woCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_machine_stop_reason_16_1_28", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_machine_stop_reason_16_1_28(ByVal company_id As String, ByVal company_key As String, ByVal arlMachine_id() As Object, ByVal intStop_reasons As Integer) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' arlMachine_id is an Object array, so each item is written with its runtime type.
            ' Items must be types the XML serializer can write, such as String or Integer.
            ' intStop_reasons goes as a single integer after the array.
            Dim results() As Object = Me.Invoke("fensavo_save_machine_stop_reason_16_1_28", New Object() {company_id, company_key, arlMachine_id, intStop_reasons})
            ' The server's reply is text. The cast leaves Nothing as Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_save_machine_stop_reason_16_1_28(ByVal company_id As String, ByVal company_key As String, ByVal arlMachine_id() As Object, ByVal intStop_reasons As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same four values as the synchronous form, including the Object array.
            Return Me.BeginInvoke("fensavo_save_machine_stop_reason_16_1_28", New Object() {company_id, company_key, arlMachine_id, intStop_reasons}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_save_machine_stop_reason_16_1_28(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for the save and rethrows any fault from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 holds the string return element.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_machine_stop_reason_16_1_28Async(ByVal company_id As String, ByVal company_key As String, ByVal arlMachine_id() As Object, ByVal intStop_reasons As Integer)
            ' Forwards with Nothing as userState, so this pending call cannot be picked out for
            ' CancelAsync.
            Me.fensavo_save_machine_stop_reason_16_1_28Async(company_id, company_key, arlMachine_id, intStop_reasons, Nothing)
        End Sub
        
    End Class
    
End Namespace
