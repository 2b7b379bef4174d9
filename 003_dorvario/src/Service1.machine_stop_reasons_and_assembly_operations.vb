' Client proxy calls for remote SOAP operations on assembly instructions and their PDF view
' settings, machine stop reasons, card numbers and statistics. Most operations here come in four
' forms: a blocking call that returns results(0), a Begin/End pair on the IAsyncResult pattern,
' and two event-based Async overloads. The Async overloads share one completion delegate per
' operation, which is created on first use, kept in a field and reused by later calls. That
' delegate points at a private handler that wraps the base class's InvokeCompletedEventArgs in an
' operation-specific args type and raises the matching Completed event.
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
        ''' Event-based form of the started-orders instruction update. It returns at once, and the
        ''' outcome arrives later through
        ''' fensavo_update_assembly_started_orders_instructionsCompleted. Here pdf_zoom and both
        ''' scroll values are Single, while fensavo_update_specific_assembly_instruction sends them
        ''' as String.
        ''' </summary>
        Public Overloads Sub fensavo_update_assembly_started_orders_instructionsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal order_no As String, ByVal description As String, ByVal opc_item As Integer, ByVal value As String, ByVal file_record_no As Integer, ByVal action_item As String, ByVal action_type As String, ByVal action_order As Integer, ByVal pdf_zoom As Single, ByVal pdf_vertical_scroll As Single, ByVal pdf_horizontal_scroll As Single, ByVal userState As Object)
            ' The delegate is built only once per proxy instance, so every later call reuses the
            ' same Onfensavo_update_assembly_started_orders_instructionsOperationCompleted
            ' callback instead of allocating a new delegate.
            If (Me.fensavo_update_assembly_started_orders_instructionsOperationCompleted Is Nothing) Then
                Me.fensavo_update_assembly_started_orders_instructionsOperationCompleted = AddressOf Me.Onfensavo_update_assembly_started_orders_instructionsOperationCompleted
            End If
            ' The array is matched to the operation by position, so its 15 entries must keep the
            ' parameter order of the method named in the string. userState is not part of the
            ' array; it goes only to the completion callback. Vertical scroll comes before
            ' horizontal scroll here, which is the reverse of
            ' fensavo_update_specific_assembly_instruction.
            Me.InvokeAsync("fensavo_update_assembly_started_orders_instructions", New Object() {company_id, company_key, record_no, machine_id, order_no, description, opc_item, value, file_record_no, action_item, action_type, action_order, pdf_zoom, pdf_vertical_scroll, pdf_horizontal_scroll}, Me.fensavo_update_assembly_started_orders_instructionsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync calls this when the request ends, whether it succeeded, failed or was
        ''' cancelled. The call is posted to the synchronization context captured when the call
        ''' started, so on a UI thread the handler runs on that thread.
        ''' </summary>
        Private Sub Onfensavo_update_assembly_started_orders_instructionsOperationCompleted(ByVal arg As Object)
            ' VB stores an event's handlers in a hidden field named after the event with "Event"
            ' added. With no subscriber that field is Nothing, and the response is dropped without
            ' raising anything.
            If (Not (Me.fensavo_update_assembly_started_orders_instructionsCompletedEvent) Is Nothing) Then
                ' Results holds the decoded response, with index 0 as the return value. Error
                ' carries any exception from the request, Cancelled is set when CancelAsync
                ' stopped it, and UserState is the value given to the Async overload.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Failures are not thrown here. They travel inside the args object, so a
                ' subscriber must inspect Error and Cancelled before it uses the result.
                RaiseEvent fensavo_update_assembly_started_orders_instructionsCompleted(Me, New fensavo_update_assembly_started_orders_instructionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal wrapped style puts the request in one element named after the
        ''' operation, with one child per parameter named after that parameter. Renaming a
        ''' parameter, or changing the action or namespace strings, therefore changes the message
        ''' the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_specific_assembly_instruction", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_specific_assembly_instruction(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal pdf_zoom As String, ByVal pdf_horizontal_scroll As String, ByVal pdf_vertical_scroll As String) As System.Data.DataSet
            ' Blocking call that waits for the reply on the calling thread. A SOAP fault or
            ' transport failure surfaces as an exception from Invoke, and no DataSet is returned.
            ' Zoom and the scrolls are Strings sent as the caller formats them, in the order zoom,
            ' horizontal, vertical.
            Dim results() As Object = Me.Invoke("fensavo_update_specific_assembly_instruction", New Object() {company_id, company_key, record_no, pdf_zoom, pdf_horizontal_scroll, pdf_vertical_scroll})
            ' results(0) is the operation's return value. If the response carries no DataSet,
            ' CType passes Nothing through, so callers should check for Nothing before reading
            ' tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the request without blocking and returns the IAsyncResult. callback runs when the
        ''' reply arrives, and asyncState is exposed as that result's AsyncState. The same
        ''' IAsyncResult must then go to Endfensavo_update_specific_assembly_instruction to collect
        ''' the DataSet.
        ''' </summary>
        Public Function Beginfensavo_update_specific_assembly_instruction(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal pdf_zoom As String, ByVal pdf_horizontal_scroll As String, ByVal pdf_vertical_scroll As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_specific_assembly_instruction", New Object() {company_id, company_key, record_no, pdf_zoom, pdf_horizontal_scroll, pdf_vertical_scroll}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke blocks if the request is still running. It also rethrows any failure from the
        ''' call, so errors from the Begin/End pair appear here and not in Begin.
        ''' </summary>
        Public Function Endfensavo_update_specific_assembly_instruction(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload without userState; it forwards Nothing. A Completed handler then sees UserState
        ''' as Nothing and cannot match the completion to one of several outstanding calls.
        ''' </summary>
        Public Overloads Sub fensavo_update_specific_assembly_instructionAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal pdf_zoom As String, ByVal pdf_horizontal_scroll As String, ByVal pdf_vertical_scroll As String)
            Me.fensavo_update_specific_assembly_instructionAsync(company_id, company_key, record_no, pdf_zoom, pdf_horizontal_scroll, pdf_vertical_scroll, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full event-based overload. userState is kept apart from the request and comes back
        ''' unchanged in the Completed args. It is also the token CancelAsync takes to cancel this
        ''' particular call.
        ''' </summary>
        Public Overloads Sub fensavo_update_specific_assembly_instructionAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal pdf_zoom As String, ByVal pdf_horizontal_scroll As String, ByVal pdf_vertical_scroll As String, ByVal userState As Object)
            If (Me.fensavo_update_specific_assembly_instructionOperationCompleted Is Nothing) Then
                Me.fensavo_update_specific_assembly_instructionOperationCompleted = AddressOf Me.Onfensavo_update_specific_assembly_instructionOperationCompleted
            End If
            ' The argument array is written out separately in the blocking, Begin and Async forms.
            ' A change to the parameter list therefore has to be made identically in all three, or
            ' one path will send a different message.
            Me.InvokeAsync("fensavo_update_specific_assembly_instruction", New Object() {company_id, company_key, record_no, pdf_zoom, pdf_horizontal_scroll, pdf_vertical_scroll}, Me.fensavo_update_specific_assembly_instructionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Same flow as the other handlers. The cast assumes the base class passes
        ''' InvokeCompletedEventArgs, which is what InvokeAsync supplies to its callback.
        ''' </summary>
        Private Sub Onfensavo_update_specific_assembly_instructionOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_specific_assembly_instructionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_specific_assembly_instructionCompleted(Me, New fensavo_update_specific_assembly_instructionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The lookup is keyed by order_no and action_order, not by record_no. The answer comes
        ''' back as a DataSet rather than a scalar, so any value has to be read from its tables.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_current_assembly_instruction_id", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_current_assembly_instruction_id(ByVal company_id As String, ByVal company_key As String, ByVal order_no As String, ByVal action_order As Integer) As System.Data.DataSet
            ' The String order_no precedes the Integer action_order in the array. Swapping them
            ' would fail only when the values are serialized or reach the server, not at compile
            ' time, because the array is typed Object.
            Dim results() As Object = Me.Invoke("fensavo_get_current_assembly_instruction_id", New Object() {company_id, company_key, order_no, action_order})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the lookup. Nothing is sent until this returns; completion is signalled
        ''' through callback or through the returned IAsyncResult's wait handle.
        ''' </summary>
        Public Function Beginfensavo_get_current_assembly_instruction_id(ByVal company_id As String, ByVal company_key As String, ByVal order_no As String, ByVal action_order As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_current_assembly_instruction_id", New Object() {company_id, company_key, order_no, action_order}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by
        ''' Beginfensavo_get_current_assembly_instruction_id. EndInvoke reads the stored response
        ''' from it and rethrows any error raised during the request.
        ''' </summary>
        Public Function Endfensavo_get_current_assembly_instruction_id(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState, so all calls made through this overload look alike to the
        ''' Completed handler.
        ''' </summary>
        Public Overloads Sub fensavo_get_current_assembly_instruction_idAsync(ByVal company_id As String, ByVal company_key As String, ByVal order_no As String, ByVal action_order As Integer)
            Me.fensavo_get_current_assembly_instruction_idAsync(company_id, company_key, order_no, action_order, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reuses the delegate stored in
        ''' fensavo_get_current_assembly_instruction_idOperationCompleted after the first call; the
        ''' field is set on demand and never cleared here.
        ''' </summary>
        Public Overloads Sub fensavo_get_current_assembly_instruction_idAsync(ByVal company_id As String, ByVal company_key As String, ByVal order_no As String, ByVal action_order As Integer, ByVal userState As Object)
            If (Me.fensavo_get_current_assembly_instruction_idOperationCompleted Is Nothing) Then
                Me.fensavo_get_current_assembly_instruction_idOperationCompleted = AddressOf Me.Onfensavo_get_current_assembly_instruction_idOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_current_assembly_instruction_id", New Object() {company_id, company_key, order_no, action_order}, Me.fensavo_get_current_assembly_instruction_idOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises fensavo_get_current_assembly_instruction_idCompleted only when a handler is
        ''' attached; otherwise the response is discarded.
        ''' </summary>
        Private Sub Onfensavo_get_current_assembly_instruction_idOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_current_assembly_instruction_idCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_current_assembly_instruction_idCompleted(Me, New fensavo_get_current_assembly_instruction_idCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a single record_no besides the company pair and returns a DataSet. Its signature
        ''' matches fensavo_get_machines_without_specific_stop_reason exactly, so only the operation
        ''' name string decides which query runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machines_with_stop_reason", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machines_with_stop_reason(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
            ' Because both machine queries take the same three arguments, a wrong operation name
            ' here would still compile and would call the other query without any error.
            Dim results() As Object = Me.Invoke("fensavo_get_machines_with_stop_reason", New Object() {company_id, company_key, record_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form. The IAsyncResult it returns is the only handle for collecting the DataSet
        ''' through Endfensavo_get_machines_with_stop_reason.
        ''' </summary>
        Public Function Beginfensavo_get_machines_with_stop_reason(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_machines_with_stop_reason", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the response is available, then casts the first result to DataSet.
        ''' Exceptions from the request are rethrown here.
        ''' </summary>
        Public Function Endfensavo_get_machines_with_stop_reason(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState to the full overload below.
        ''' </summary>
        Public Overloads Sub fensavo_get_machines_with_stop_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            Me.fensavo_get_machines_with_stop_reasonAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Installs the completion delegate on first use, then hands the request to InvokeAsync,
        ''' which returns immediately.
        ''' </summary>
        Public Overloads Sub fensavo_get_machines_with_stop_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_get_machines_with_stop_reasonOperationCompleted Is Nothing) Then
                Me.fensavo_get_machines_with_stop_reasonOperationCompleted = AddressOf Me.Onfensavo_get_machines_with_stop_reasonOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_machines_with_stop_reason", New Object() {company_id, company_key, record_no}, Me.fensavo_get_machines_with_stop_reasonOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Copies Results, Error, Cancelled and UserState into
        ''' fensavo_get_machines_with_stop_reasonCompletedEventArgs before raising the event.
        ''' </summary>
        Private Sub Onfensavo_get_machines_with_stop_reasonOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_machines_with_stop_reasonCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_machines_with_stop_reasonCompleted(Me, New fensavo_get_machines_with_stop_reasonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is split with the "&amp; _" line continuation, and VB joins the two
        ''' constants at compile time. An edit must keep the halves joining to the exact action
        ''' name, with no space added at the break.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machines_without_specific_stop_re"& _ 
            "ason", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machines_without_specific_stop_reason(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
            ' Same argument layout as the query with stop reason; the two differ only in the
            ' operation name used here and in the attribute.
            Dim results() As Object = Me.Invoke("fensavo_get_machines_without_specific_stop_reason", New Object() {company_id, company_key, record_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start; asyncState can carry caller context to the callback through
        ''' IAsyncResult.AsyncState.
        ''' </summary>
        Public Function Beginfensavo_get_machines_without_specific_stop_reason(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_machines_without_specific_stop_reason", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs only with Beginfensavo_get_machines_without_specific_stop_reason; the DataSet is
        ''' taken from results(0).
        ''' </summary>
        Public Function Endfensavo_get_machines_without_specific_stop_reason(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so the Completed args will carry no caller state.
        ''' </summary>
        Public Overloads Sub fensavo_get_machines_without_specific_stop_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            Me.fensavo_get_machines_without_specific_stop_reasonAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' The first call stores the completion delegate, and later calls on the same proxy reuse
        ''' it.
        ''' </summary>
        Public Overloads Sub fensavo_get_machines_without_specific_stop_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_get_machines_without_specific_stop_reasonOperationCompleted Is Nothing) Then
                Me.fensavo_get_machines_without_specific_stop_reasonOperationCompleted = AddressOf Me.Onfensavo_get_machines_without_specific_stop_reasonOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_machines_without_specific_stop_reason", New Object() {company_id, company_key, record_no}, Me.fensavo_get_machines_without_specific_stop_reasonOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Event subscribers receive the outcome through
        ''' fensavo_get_machines_without_specific_stop_reasonCompletedEventArgs and must check Error
        ''' before using any result.
        ''' </summary>
        Private Sub Onfensavo_get_machines_without_specific_stop_reasonOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_machines_without_specific_stop_reasonCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_machines_without_specific_stop_reasonCompleted(Me, New fensavo_get_machines_without_specific_stop_reasonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Links a machine record to a stop reason record by their two record numbers. Both are
        ''' Integer and sit next to each other, so swapping them at a call site compiles cleanly and
        ''' sends the wrong pair.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_machine_stop_reason", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_machine_stop_reason(ByVal company_id As String, ByVal company_key As String, ByVal machine_id_record_no As Integer, ByVal stop_reason_record_no As Integer) As System.Data.DataSet
            ' machine_id_record_no must stay before stop_reason_record_no in the array to match
            ' the parameter order of the operation.
            Dim results() As Object = Me.Invoke("fensavo_save_machine_stop_reason", New Object() {company_id, company_key, machine_id_record_no, stop_reason_record_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the save. As with every Begin method here, the request starts now and its
        ''' result or error is collected only by the matching End call.
        ''' </summary>
        Public Function Beginfensavo_save_machine_stop_reason(ByVal company_id As String, ByVal company_key As String, ByVal machine_id_record_no As Integer, ByVal stop_reason_record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_save_machine_stop_reason", New Object() {company_id, company_key, machine_id_record_no, stop_reason_record_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns whatever DataSet the server sends back for the save; this code does not inspect
        ''' it.
        ''' </summary>
        Public Function Endfensavo_save_machine_stop_reason(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_save_machine_stop_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id_record_no As Integer, ByVal stop_reason_record_no As Integer)
            Me.fensavo_save_machine_stop_reasonAsync(company_id, company_key, machine_id_record_no, stop_reason_record_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same lazily created delegate pattern as the other operations, through
        ''' fensavo_save_machine_stop_reasonOperationCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_save_machine_stop_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id_record_no As Integer, ByVal stop_reason_record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_save_machine_stop_reasonOperationCompleted Is Nothing) Then
                Me.fensavo_save_machine_stop_reasonOperationCompleted = AddressOf Me.Onfensavo_save_machine_stop_reasonOperationCompleted
            End If
            Me.InvokeAsync("fensavo_save_machine_stop_reason", New Object() {company_id, company_key, machine_id_record_no, stop_reason_record_no}, Me.fensavo_save_machine_stop_reasonOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises fensavo_save_machine_stop_reasonCompleted only when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_save_machine_stop_reasonOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_save_machine_stop_reasonCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_save_machine_stop_reasonCompleted(Me, New fensavo_save_machine_stop_reasonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has exactly the same parameters and return type as fensavo_save_machine_stop_reason.
        ''' Only the operation name in the attribute and in the Invoke strings separates a delete
        ''' from a save.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_delete_machine_stop_reason", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_machine_stop_reason(ByVal company_id As String, ByVal company_key As String, ByVal machine_id_record_no As Integer, ByVal stop_reason_record_no As Integer) As System.Data.DataSet
            ' Copying this line from the save method without changing the string would compile and
            ' silently perform a save instead of a delete.
            Dim results() As Object = Me.Invoke("fensavo_delete_machine_stop_reason", New Object() {company_id, company_key, machine_id_record_no, stop_reason_record_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the delete; the operation name string must match the one in the blocking
        ''' and Async forms.
        ''' </summary>
        Public Function Beginfensavo_delete_machine_stop_reason(ByVal company_id As String, ByVal company_key As String, ByVal machine_id_record_no As Integer, ByVal stop_reason_record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_delete_machine_stop_reason", New Object() {company_id, company_key, machine_id_record_no, stop_reason_record_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks on the pending delete if needed, rethrows its error, and returns the DataSet from
        ''' results(0).
        ''' </summary>
        Public Function Endfensavo_delete_machine_stop_reason(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload without userState; it forwards Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_delete_machine_stop_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id_record_no As Integer, ByVal stop_reason_record_no As Integer)
            Me.fensavo_delete_machine_stop_reasonAsync(company_id, company_key, machine_id_record_no, stop_reason_record_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the delete through InvokeAsync. The result is reported later by
        ''' fensavo_delete_machine_stop_reasonCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_delete_machine_stop_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id_record_no As Integer, ByVal stop_reason_record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_delete_machine_stop_reasonOperationCompleted Is Nothing) Then
                Me.fensavo_delete_machine_stop_reasonOperationCompleted = AddressOf Me.Onfensavo_delete_machine_stop_reasonOperationCompleted
            End If
            Me.InvokeAsync("fensavo_delete_machine_stop_reason", New Object() {company_id, company_key, machine_id_record_no, stop_reason_record_no}, Me.fensavo_delete_machine_stop_reasonOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the outcome in fensavo_delete_machine_stop_reasonCompletedEventArgs and raises the
        ''' event when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_delete_machine_stop_reasonOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_delete_machine_stop_reasonCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_delete_machine_stop_reasonCompleted(Me, New fensavo_delete_machine_stop_reasonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends only the company pair and returns a String rather than a DataSet, unlike most
        ''' operations in this class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_next_card_no_belleren", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_next_card_no_belleren(ByVal company_id As String, ByVal company_key As String) As String
            ' The argument array has just two entries, company_id then company_key, matching the
            ' two parameters of the operation.
            Dim results() As Object = Me.Invoke("fensavo_get_next_card_no_belleren", New Object() {company_id, company_key})
            ' CType to String passes Nothing through, so an empty response yields Nothing rather
            ' than an empty string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form; the string result is obtained only through
        ''' Endfensavo_get_next_card_no_belleren.
        ''' </summary>
        Public Function Beginfensavo_get_next_card_no_belleren(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_next_card_no_belleren", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the reply, rethrows any error, and returns results(0) as a String.
        ''' </summary>
        Public Function Endfensavo_get_next_card_no_belleren(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub fensavo_get_next_card_no_bellerenAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_next_card_no_bellerenAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Stores the completion delegate on first use and starts the request.
        ''' </summary>
        Public Overloads Sub fensavo_get_next_card_no_bellerenAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_next_card_no_bellerenOperationCompleted Is Nothing) Then
                Me.fensavo_get_next_card_no_bellerenOperationCompleted = AddressOf Me.Onfensavo_get_next_card_no_bellerenOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_next_card_no_belleren", New Object() {company_id, company_key}, Me.fensavo_get_next_card_no_bellerenOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The handler wraps the string result in
        ''' fensavo_get_next_card_no_bellerenCompletedEventArgs.
        ''' </summary>
        Private Sub Onfensavo_get_next_card_no_bellerenOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_next_card_no_bellerenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_next_card_no_bellerenCompleted(Me, New fensavo_get_next_card_no_bellerenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes six arrays besides the company pair and machine_id. Nothing here checks that the
        ''' arrays have equal lengths or are non-Nothing; each is serialized as its own repeated
        ''' element in the order given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_belleren_statistics", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_belleren_statistics(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal wo_info() As String, ByVal wo_no() As String, ByVal planned_qty() As Integer, ByVal part_no() As String, ByVal last_qty_value() As Integer, ByVal card_no() As String) As String
            ' Nine entries in total. The arrays go in by reference as array objects and are not
            ' flattened, so each must sit at the position of its matching parameter.
            Dim results() As Object = Me.Invoke("fensavo_update_belleren_statistics", New Object() {company_id, company_key, machine_id, wo_info, wo_no, planned_qty, part_no, last_qty_value, card_no})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form with the same nine values, followed by callback and asyncState.
        ''' </summary>
        Public Function Beginfensavo_update_belleren_statistics(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal wo_info() As String, ByVal wo_no() As String, ByVal planned_qty() As Integer, ByVal part_no() As String, ByVal last_qty_value() As Integer, ByVal card_no() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_belleren_statistics", New Object() {company_id, company_key, machine_id, wo_info, wo_no, planned_qty, part_no, last_qty_value, card_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the String reply from results(0); any failure of the update is rethrown here.
        ''' </summary>
        Public Function Endfensavo_update_belleren_statistics(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Overload without userState; all nine values are forwarded unchanged with Nothing
        ''' appended.
        ''' </summary>
        Public Overloads Sub fensavo_update_belleren_statisticsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal wo_info() As String, ByVal wo_no() As String, ByVal planned_qty() As Integer, ByVal part_no() As String, ByVal last_qty_value() As Integer, ByVal card_no() As String)
            Me.fensavo_update_belleren_statisticsAsync(company_id, company_key, machine_id, wo_info, wo_no, planned_qty, part_no, last_qty_value, card_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' The arrays are read when the request is serialized on the async path. If the caller
        ''' changes them after this returns, which contents are sent is not fixed by this code.
        ''' </summary>
        Public Overloads Sub fensavo_update_belleren_statisticsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal wo_info() As String, ByVal wo_no() As String, ByVal planned_qty() As Integer, ByVal part_no() As String, ByVal last_qty_value() As Integer, ByVal card_no() As String, ByVal userState As Object)
            If (Me.fensavo_update_belleren_statisticsOperationCompleted Is Nothing) Then
                Me.fensavo_update_belleren_statisticsOperationCompleted = AddressOf Me.Onfensavo_update_belleren_statisticsOperationCompleted
            End If
            ' This array literal must list the same nine values in the same order as the blocking
            ' and Begin forms.
            Me.InvokeAsync("fensavo_update_belleren_statistics", New Object() {company_id, company_key, machine_id, wo_info, wo_no, planned_qty, part_no, last_qty_value, card_no}, Me.fensavo_update_belleren_statisticsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises fensavo_update_belleren_statisticsCompleted with the string result wrapped in its
        ''' args type, or drops it when no handler is attached.
        ''' </summary>
        Private Sub Onfensavo_update_belleren_statisticsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_belleren_statisticsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_belleren_statisticsCompleted(Me, New fensavo_update_belleren_statisticsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action name is again split across a line continuation, and the two halves must join
        ''' exactly to the operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_internal_activity_action_list_che"& _ 
            "cklists_pdf_view", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_internal_activity_action_list_checklists_pdf_view(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal sngZoom As Single, ByVal sngVertical_scroll As Single, ByVal sngHorizontal_scroll As Single) As System.Data.DataSet
            ' Zoom and scrolls are Single here and are written in the XML serializer's
            ' culture-invariant number format. The order is zoom, vertical, horizontal, unlike
            ' fensavo_update_specific_assembly_instruction.
            Dim results() As Object = Me.Invoke("fensavo_update_internal_activity_action_list_checklists_pdf_view", New Object() {company_id, company_key, record_no, sngZoom, sngVertical_scroll, sngHorizontal_scroll})
            ' The returned DataSet can be Nothing if the response carries none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form; keep the vertical-before-horizontal order here as well.
        ''' </summary>
        Public Function Beginfensavo_update_internal_activity_action_list_checklists_pdf_view(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal sngZoom As Single, ByVal sngVertical_scroll As Single, ByVal sngHorizontal_scroll As Single, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_internal_activity_action_list_checklists_pdf_view", New Object() {company_id, company_key, record_no, sngZoom, sngVertical_scroll, sngHorizontal_scroll}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with Beginfensavo_update_internal_activity_action_list_checklists_pdf_view and
        ''' casts the reply to DataSet.
        ''' </summary>
        Public Function Endfensavo_update_internal_activity_action_list_checklists_pdf_view(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState to the full Async overload.
        ''' </summary>
        Public Overloads Sub fensavo_update_internal_activity_action_list_checklists_pdf_viewAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal sngZoom As Single, ByVal sngVertical_scroll As Single, ByVal sngHorizontal_scroll As Single)
            Me.fensavo_update_internal_activity_action_list_checklists_pdf_viewAsync(company_id, company_key, record_no, sngZoom, sngVertical_scroll, sngHorizontal_scroll, Nothing)
        End Sub
        
        ''' <summary>
        ''' The parameter names sngZoom, sngVertical_scroll and sngHorizontal_scroll are not used on
        ''' the wire by this overload. The element names come from the blocking method's parameters.
        ''' </summary>
        Public Overloads Sub fensavo_update_internal_activity_action_list_checklists_pdf_viewAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal sngZoom As Single, ByVal sngVertical_scroll As Single, ByVal sngHorizontal_scroll As Single, ByVal userState As Object)
            If (Me.fensavo_update_internal_activity_action_list_checklists_pdf_viewOperationCompleted Is Nothing) Then
                Me.fensavo_update_internal_activity_action_list_checklists_pdf_viewOperationCompleted = AddressOf Me.Onfensavo_update_internal_activity_action_list_checklists_pdf_viewOperationCompleted
            End If
            ' Same argument order as the blocking form, so the scroll values reach the server in
            ' the positions it expects.
            Me.InvokeAsync("fensavo_update_internal_activity_action_list_checklists_pdf_view", New Object() {company_id, company_key, record_no, sngZoom, sngVertical_scroll, sngHorizontal_scroll}, Me.fensavo_update_internal_activity_action_list_checklists_pdf_viewOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Last handler in the class. It follows the same flow: check for subscribers, cast arg,
        ''' copy the four fields into the args type, and raise the event.
        ''' </summary>
        Private Sub Onfensavo_update_internal_activity_action_list_checklists_pdf_viewOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_internal_activity_action_list_checklists_pdf_viewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_internal_activity_action_list_checklists_pdf_viewCompleted(Me, New fensavo_update_internal_activity_action_list_checklists_pdf_viewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
