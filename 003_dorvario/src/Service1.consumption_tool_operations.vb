' Exposes a set of remote SOAP operations on setup codes and consumption tools as typed methods of
' a web-service client proxy, so callers pass plain strings, numbers and DataSets instead of
' building XML. Each operation comes in up to three calling styles, all routed into the
' SoapHttpClientProtocol base class: a blocking call through Invoke, a Begin/End pair through
' BeginInvoke and EndInvoke, and an event-based Async call through InvokeAsync. For the event
' style, a per-operation completion delegate is created on first use and points at a private
' On…OperationCompleted handler, which repackages the base class's InvokeCompletedEventArgs and
' raises that operation's Completed event. The Begin/End style needs End to be called with the
' IAsyncResult returned by Begin, and that is where the result and any failure surface.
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
        ''' Completion handler for the asynchronous setup-codes query; the base class calls it once
        ''' the call ends, whether it succeeded, failed or was cancelled, and hands over an
        ''' InvokeCompletedEventArgs boxed as Object.
        ''' </summary>
        Private Sub Onfensavo_get_setup_codesOperationCompleted(ByVal arg As Object)
            ' The field ending in CompletedEvent is the hidden delegate Visual Basic creates
            ' behind the Completed event, so this tests whether anyone subscribed; with no
            ' subscriber the outcome, including any exception, is dropped without notice.
            If (Not (Me.fensavo_get_setup_codesCompletedEvent) Is Nothing) Then
                ' The cast cannot fail here because the only value the base class passes to this
                ' callback is an InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed whole, along with Error, Cancelled and the caller's UserState,
                ' so the handler can tell concurrent calls apart by the state object they were
                ' started with; the event fires on the synchronization context that was current
                ' when the Async method was called.
                RaiseEvent fensavo_get_setup_codesCompleted(Me, New fensavo_get_setup_codesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Literal use means the message body is plain schema-shaped XML with no SOAP encoding;
        ''' Wrapped means all arguments travel as child elements of a single request element named
        ''' after the operation, in the order of the method's parameters. The action and namespace
        ''' strings must match the server's contract exactly or the request is rejected.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_set_setup_code", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function fensavo_set_setup_code(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal setup_type As String) As String
            ' Invoke finds this method's metadata by the name string, so the string must stay
            ' equal to the method's own name; the array must list the arguments in signature
            ' order, giving four child elements here. The call blocks until the reply arrives, and
            ' a server fault or transport failure is thrown from here.
            Dim results() As Object = Me.Invoke("fensavo_set_setup_code", New Object() {company_id, company_key, machine_id, setup_type})
            ' Element 0 of the results array is the operation's return value; ByRef or out
            ' parameters would follow from index 1, and this operation has none.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking and returns at once; the caller must later pass
        ''' the returned IAsyncResult to the matching End method to collect the reply.
        ''' </summary>
        Public Overloads Function Beginfensavo_set_setup_code(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal setup_type As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback, if given, runs on a worker thread when the reply arrives; with Nothing
            ' the caller waits or polls on the returned IAsyncResult instead.
            Return Me.BeginInvoke("fensavo_set_setup_code", New Object() {company_id, company_key, machine_id, setup_type}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the request begun with asyncResult has finished; an exception raised during
        ''' the call is thrown here rather than from the Begin method.
        ''' </summary>
        Public Overloads Function Endfensavo_set_setup_code(ByVal asyncResult As System.IAsyncResult) As String
            ' Passing an IAsyncResult that came from a different proxy or was already ended is
            ' rejected by the base class.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload that starts the event-based call with no user state, so the
        ''' Completed handler receives Nothing as UserState.
        ''' </summary>
        Public Overloads Sub fensavo_set_setup_codeAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal setup_type As String)
            Me.fensavo_set_setup_codeAsync(company_id, company_key, machine_id, setup_type, Nothing)
        End Sub
        
        ''' <summary>
        ''' Fire-and-forget start of the write: the method returns immediately and the outcome
        ''' arrives only through the Completed event, so results are lost if nothing is subscribed.
        ''' </summary>
        Public Overloads Sub fensavo_set_setup_codeAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal setup_type As String, ByVal userState As Object)
            ' The completion delegate is built once per proxy instance on the first Async call and
            ' reused by every later call of this operation.
            If (Me.fensavo_set_setup_codeOperationCompleted Is Nothing) Then
                Me.fensavo_set_setup_codeOperationCompleted = AddressOf Me.Onfensavo_set_setup_codeOperationCompleted
            End If
            ' InvokeAsync captures the current synchronization context and later posts the
            ' completion delegate to it with the InvokeCompletedEventArgs as its argument.
            Me.InvokeAsync("fensavo_set_setup_code", New Object() {company_id, company_key, machine_id, setup_type}, Me.fensavo_set_setup_codeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the Completed event for the setup-code write; its args object wraps the string
        ''' reply, or the exception if the call failed.
        ''' </summary>
        Private Sub Onfensavo_set_setup_codeOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_set_setup_codeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled and Error come straight from the base class, so a handler should check
                ' them before reading the result.
                RaiseEvent fensavo_set_setup_codeCompleted(Me, New fensavo_set_setup_codeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Status query keyed by the same company id, company key and machine id triple that the
        ''' setup-code write uses; the reply is a single boolean element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_consumption_tool_change_status", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function fensavo_get_consumption_tool_change_status(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As Boolean
            ' Three arguments, so the request element carries three children in the order
            ' company_id, company_key, machine_id.
            Dim results() As Object = Me.Invoke("fensavo_get_consumption_tool_change_status", New Object() {company_id, company_key, machine_id})
            ' The serializer has already turned the XML text into a Boolean, accepting "true" or
            ' "1" as True, so this CType only unboxes the value.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Same request as the blocking version, started in the background; pair it with the End
        ''' method below.
        ''' </summary>
        Public Overloads Function Beginfensavo_get_consumption_tool_change_status(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_consumption_tool_change_status", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean reply of the request started by the Begin method, or rethrows the
        ''' failure of that request.
        ''' </summary>
        Public Overloads Function Endfensavo_get_consumption_tool_change_status(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState; use the other overload when several status queries can be
        ''' outstanding and the handler must tell them apart.
        ''' </summary>
        Public Overloads Sub fensavo_get_consumption_tool_change_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_consumption_tool_change_statusAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the status query; the Boolean reply reaches subscribers through the
        ''' Completed event args.
        ''' </summary>
        Public Overloads Sub fensavo_get_consumption_tool_change_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' Lazy creation of the completion delegate, so proxies that never use the event style
            ' never allocate it.
            If (Me.fensavo_get_consumption_tool_change_statusOperationCompleted Is Nothing) Then
                Me.fensavo_get_consumption_tool_change_statusOperationCompleted = AddressOf Me.Onfensavo_get_consumption_tool_change_statusOperationCompleted
            End If
            ' The userState object is returned unchanged in the Completed event args; the proxy
            ' neither reads nor copies it.
            Me.InvokeAsync("fensavo_get_consumption_tool_change_status", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_consumption_tool_change_statusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the base-class completion data into the status-query Completed event, but only
        ''' when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_get_consumption_tool_change_statusOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_consumption_tool_change_statusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_consumption_tool_change_statusCompleted(Me, New fensavo_get_consumption_tool_change_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Availability check keyed by a tool id rather than a machine id; in Wrapped style the XML
        ''' element names come from the parameter names, so renaming tool_id changes what is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_tool_id_availability", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function fensavo_tool_id_availability(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String) As Boolean
            ' The array order must match the parameter order, otherwise the values land in the
            ' wrong elements while the call still compiles.
            Dim results() As Object = Me.Invoke("fensavo_tool_id_availability", New Object() {company_id, company_key, tool_id})
            ' Unboxes the deserialized boolean reply from the first result slot.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Background start of the availability check; the answer is read back with the End method
        ''' below.
        ''' </summary>
        Public Overloads Function Beginfensavo_tool_id_availability(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_tool_id_availability", New Object() {company_id, company_key, tool_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the availability reply arrives and returns it as a Boolean.
        ''' </summary>
        Public Overloads Function Endfensavo_tool_id_availability(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts the availability check with no user state, forwarding to the overload that takes
        ''' one.
        ''' </summary>
        Public Overloads Sub fensavo_tool_id_availabilityAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String)
            Me.fensavo_tool_id_availabilityAsync(company_id, company_key, tool_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based availability check; the reply is delivered through the Completed event on
        ''' the captured synchronization context.
        ''' </summary>
        Public Overloads Sub fensavo_tool_id_availabilityAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal userState As Object)
            ' The completion delegate field is shared by every Async call of this operation on
            ' this proxy instance.
            If (Me.fensavo_tool_id_availabilityOperationCompleted Is Nothing) Then
                Me.fensavo_tool_id_availabilityOperationCompleted = AddressOf Me.Onfensavo_tool_id_availabilityOperationCompleted
            End If
            ' Same argument order as the blocking call: company_id, company_key, tool_id.
            Me.InvokeAsync("fensavo_tool_id_availability", New Object() {company_id, company_key, tool_id}, Me.fensavo_tool_id_availabilityOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the availability Completed event; with no subscriber, the reply and any error are
        ''' discarded.
        ''' </summary>
        Private Sub Onfensavo_tool_id_availabilityOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_tool_id_availabilityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_tool_id_availabilityCompleted(Me, New fensavo_tool_id_availabilityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Integer query keyed by a tool id and an integer p_order; the reply element is read back
        ''' as an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_single_consumption_tool_data", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function fensavo_get_single_consumption_tool_data(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal p_order As Integer) As Integer
            ' p_order is boxed into the Object array as an Integer and written as plain digits, so
            ' 42 travels as the text 42.
            Dim results() As Object = Me.Invoke("fensavo_get_single_consumption_tool_data", New Object() {company_id, company_key, tool_id, p_order})
            ' CType unboxes the Integer the serializer produced from the reply element.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Background start of the integer query; finish it with the End method below.
        ''' </summary>
        Public Overloads Function Beginfensavo_get_single_consumption_tool_data(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal p_order As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_single_consumption_tool_data", New Object() {company_id, company_key, tool_id, p_order}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the integer reply of the matching Begin call and rethrows that call's failure,
        ''' if any.
        ''' </summary>
        Public Overloads Function Endfensavo_get_single_consumption_tool_data(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards to the state-taking overload with Nothing as user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_single_consumption_tool_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal p_order As Integer)
            Me.fensavo_get_single_consumption_tool_dataAsync(company_id, company_key, tool_id, p_order, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based integer query; subscribers read the Integer reply from the Completed event
        ''' args.
        ''' </summary>
        Public Overloads Sub fensavo_get_single_consumption_tool_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal p_order As Integer, ByVal userState As Object)
            If (Me.fensavo_get_single_consumption_tool_dataOperationCompleted Is Nothing) Then
                Me.fensavo_get_single_consumption_tool_dataOperationCompleted = AddressOf Me.Onfensavo_get_single_consumption_tool_dataOperationCompleted
            End If
            ' The four arguments are sent in signature order, with p_order still an Integer after
            ' boxing.
            Me.InvokeAsync("fensavo_get_single_consumption_tool_data", New Object() {company_id, company_key, tool_id, p_order}, Me.fensavo_get_single_consumption_tool_dataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the Completed event for the integer query if a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_get_single_consumption_tool_dataOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_single_consumption_tool_dataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_single_consumption_tool_dataCompleted(Me, New fensavo_get_single_consumption_tool_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is split over two lines with string concatenation; the joined value is
        ''' what the server matches, so keep both halves when editing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_running_consumption_tool_combination_" & _
            "3_0_A", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function fensavo_get_running_consumption_tool_combination_3_0_A(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer, ByVal p_order As Integer) As System.Data.DataSet
            ' Six arguments: four strings followed by two Integers, op_number and p_order,
            ' serialized as plain digits in that order.
            Dim results() As Object = Me.Invoke("fensavo_get_running_consumption_tool_combination_3_0_A", New Object() {company_id, company_key, machine_id, part_no, op_number, p_order})
            ' The reply deserializes into a new DataSet holding the returned tables, so each call
            ' hands the caller a separate object.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The parameter list continues onto the next line; callback and asyncState always come
        ''' after the six operation arguments.
        ''' </summary>
        Public Overloads Function Beginfensavo_get_running_consumption_tool_combination_3_0_A(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer, ByVal p_order As Integer, ByVal callback As System.AsyncCallback, _
                    ByVal asyncState As Object) As System.IAsyncResult
            ' Same six-value array as the blocking call, started without waiting.
            Return Me.BeginInvoke("fensavo_get_running_consumption_tool_combination_3_0_A", New Object() {company_id, company_key, machine_id, part_no, op_number, p_order}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet of the matching Begin call once the reply has arrived.
        ''' </summary>
        Public Overloads Function Endfensavo_get_running_consumption_tool_combination_3_0_A(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the DataSet query with Nothing as user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_running_consumption_tool_combination_3_0_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer, ByVal p_order As Integer)
            Me.fensavo_get_running_consumption_tool_combination_3_0_AAsync(company_id, company_key, machine_id, part_no, op_number, p_order, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the DataSet query; the DataSet reaches subscribers through the
        ''' Completed event args.
        ''' </summary>
        Public Overloads Sub fensavo_get_running_consumption_tool_combination_3_0_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer, ByVal p_order As Integer, ByVal userState As Object)
            If (Me.fensavo_get_running_consumption_tool_combination_3_0_AOperationCompleted Is Nothing) Then
                Me.fensavo_get_running_consumption_tool_combination_3_0_AOperationCompleted = AddressOf Me.Onfensavo_get_running_consumption_tool_combination_3_0_AOperationCompleted
            End If
            ' The completion delegate built above is what InvokeAsync posts back when the reply
            ' arrives.
            Me.InvokeAsync("fensavo_get_running_consumption_tool_combination_3_0_A", New Object() {company_id, company_key, machine_id, part_no, op_number, p_order}, Me.fensavo_get_running_consumption_tool_combination_3_0_AOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the completion data of the DataSet query into its own Completed event args and
        ''' raises the event.
        ''' </summary>
        Private Sub Onfensavo_get_running_consumption_tool_combination_3_0_AOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_running_consumption_tool_combination_3_0_ACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_running_consumption_tool_combination_3_0_ACompleted(Me, New fensavo_get_running_consumption_tool_combination_3_0_ACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Check on a machine, part number and integer op_number; the reply is a single string
        ''' element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_consumption_tool_machine_part_3_0_A", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function fensavo_check_consumption_tool_machine_part_3_0_A(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer) As String
            ' Five arguments, with op_number last and boxed as an Integer.
            Dim results() As Object = Me.Invoke("fensavo_check_consumption_tool_machine_part_3_0_A", New Object() {company_id, company_key, machine_id, part_no, op_number})
            ' Returns the string reply as received; this code neither inspects nor trims it.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Background start of the check; the string reply is collected by the End method below.
        ''' </summary>
        Public Overloads Function Beginfensavo_check_consumption_tool_machine_part_3_0_A(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_check_consumption_tool_machine_part_3_0_A", New Object() {company_id, company_key, machine_id, part_no, op_number}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the check's reply is in, then returns it as a String.
        ''' </summary>
        Public Overloads Function Endfensavo_check_consumption_tool_machine_part_3_0_A(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards to the overload with a user state, passing Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_check_consumption_tool_machine_part_3_0_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer)
            Me.fensavo_check_consumption_tool_machine_part_3_0_AAsync(company_id, company_key, machine_id, part_no, op_number, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the check; the string reply arrives in the Completed event args.
        ''' </summary>
        Public Overloads Sub fensavo_check_consumption_tool_machine_part_3_0_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer, ByVal userState As Object)
            If (Me.fensavo_check_consumption_tool_machine_part_3_0_AOperationCompleted Is Nothing) Then
                Me.fensavo_check_consumption_tool_machine_part_3_0_AOperationCompleted = AddressOf Me.Onfensavo_check_consumption_tool_machine_part_3_0_AOperationCompleted
            End If
            ' Argument order matches the blocking call, ending with op_number.
            Me.InvokeAsync("fensavo_check_consumption_tool_machine_part_3_0_A", New Object() {company_id, company_key, machine_id, part_no, op_number}, Me.fensavo_check_consumption_tool_machine_part_3_0_AOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the Completed event for the check, or does nothing when no one is subscribed.
        ''' </summary>
        Private Sub Onfensavo_check_consumption_tool_machine_part_3_0_AOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_check_consumption_tool_machine_part_3_0_ACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_check_consumption_tool_machine_part_3_0_ACompleted(Me, New fensavo_check_consumption_tool_machine_part_3_0_ACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Write operation with nine arguments describing one tool, including a Double tool_cost;
        ''' the reply is a single string element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_consumption_tool", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function fensavo_save_consumption_tool(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal tool_description As String, ByVal tool_group As String, ByVal tool_cost As Double, ByVal tool_supplier_id As String, ByVal tool_supplier_name As String, ByVal tool_storage As String) As String
            ' The serializer writes tool_cost in invariant format, so 12.5 travels as 12.5 even
            ' when the local culture writes it as 12,5.
            Dim results() As Object = Me.Invoke("fensavo_save_consumption_tool", New Object() {company_id, company_key, tool_id, tool_description, tool_group, tool_cost, tool_supplier_id, tool_supplier_name, tool_storage})
            ' The string reply comes back unchanged; any meaning it carries is for the caller to
            ' interpret.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Background start of the write; the nine operation arguments precede callback and
        ''' asyncState.
        ''' </summary>
        Public Overloads Function Beginfensavo_save_consumption_tool(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal tool_description As String, ByVal tool_group As String, ByVal tool_cost As Double, ByVal tool_supplier_id As String, ByVal tool_supplier_name As String, ByVal tool_storage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_save_consumption_tool", New Object() {company_id, company_key, tool_id, tool_description, tool_group, tool_cost, tool_supplier_id, tool_supplier_name, tool_storage}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the write's reply and rethrows its failure, if any.
        ''' </summary>
        Public Overloads Function Endfensavo_save_consumption_tool(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the event-based write with no user state.
        ''' </summary>
        Public Overloads Sub fensavo_save_consumption_toolAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal tool_description As String, ByVal tool_group As String, ByVal tool_cost As Double, ByVal tool_supplier_id As String, ByVal tool_supplier_name As String, ByVal tool_storage As String)
            Me.fensavo_save_consumption_toolAsync(company_id, company_key, tool_id, tool_description, tool_group, tool_cost, tool_supplier_id, tool_supplier_name, tool_storage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the write; with no Completed subscriber the caller never learns
        ''' whether it succeeded.
        ''' </summary>
        Public Overloads Sub fensavo_save_consumption_toolAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal tool_description As String, ByVal tool_group As String, ByVal tool_cost As Double, ByVal tool_supplier_id As String, ByVal tool_supplier_name As String, ByVal tool_storage As String, ByVal userState As Object)
            If (Me.fensavo_save_consumption_toolOperationCompleted Is Nothing) Then
                Me.fensavo_save_consumption_toolOperationCompleted = AddressOf Me.Onfensavo_save_consumption_toolOperationCompleted
            End If
            ' The nine-element array must keep the same order as the blocking call, or fields are
            ' stored under the wrong names.
            Me.InvokeAsync("fensavo_save_consumption_tool", New Object() {company_id, company_key, tool_id, tool_description, tool_group, tool_cost, tool_supplier_id, tool_supplier_name, tool_storage}, Me.fensavo_save_consumption_toolOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the Completed event for the write once the base class reports the call finished.
        ''' </summary>
        Private Sub Onfensavo_save_consumption_toolOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_save_consumption_toolCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_save_consumption_toolCompleted(Me, New fensavo_save_consumption_toolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' DataSet query keyed by strPos and a p_order that is a String here, unlike the Integer
        ''' p_order of the other operations; with Option Strict Off an Integer argument is converted
        ''' implicitly, so 42 becomes "42".
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_running_consumption_tool_by_porder", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function fensavo_get_running_consumption_tool_by_porder(ByVal company_id As String, ByVal company_key As String, ByVal strPos As String, ByVal p_order As String) As System.Data.DataSet
            ' Both keys are sent as text, in the order strPos then p_order.
            Dim results() As Object = Me.Invoke("fensavo_get_running_consumption_tool_by_porder", New Object() {company_id, company_key, strPos, p_order})
            ' Unboxes the DataSet built from the reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Background start of the query by order; collect the DataSet with the End method below.
        ''' </summary>
        Public Overloads Function Beginfensavo_get_running_consumption_tool_by_porder(ByVal company_id As String, ByVal company_key As String, ByVal strPos As String, ByVal p_order As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_running_consumption_tool_by_porder", New Object() {company_id, company_key, strPos, p_order}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet of the matching Begin call.
        ''' </summary>
        Public Overloads Function Endfensavo_get_running_consumption_tool_by_porder(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the query by order with Nothing as user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_running_consumption_tool_by_porderAsync(ByVal company_id As String, ByVal company_key As String, ByVal strPos As String, ByVal p_order As String)
            Me.fensavo_get_running_consumption_tool_by_porderAsync(company_id, company_key, strPos, p_order, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the query by order; the DataSet arrives through the Completed event
        ''' args.
        ''' </summary>
        Public Overloads Sub fensavo_get_running_consumption_tool_by_porderAsync(ByVal company_id As String, ByVal company_key As String, ByVal strPos As String, ByVal p_order As String, ByVal userState As Object)
            If (Me.fensavo_get_running_consumption_tool_by_porderOperationCompleted Is Nothing) Then
                Me.fensavo_get_running_consumption_tool_by_porderOperationCompleted = AddressOf Me.Onfensavo_get_running_consumption_tool_by_porderOperationCompleted
            End If
            ' The two string keys are posted in the same order as the blocking call.
            Me.InvokeAsync("fensavo_get_running_consumption_tool_by_porder", New Object() {company_id, company_key, strPos, p_order}, Me.fensavo_get_running_consumption_tool_by_porderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the Completed event for the query by order if a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_get_running_consumption_tool_by_porderOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_running_consumption_tool_by_porderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_running_consumption_tool_by_porderCompleted(Me, New fensavo_get_running_consumption_tool_by_porderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Search taking a free-text string and a tool group, returning a DataSet; both strings are
        ''' sent as given, and the XML writer escapes characters such as &amp; and &lt;.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_search_consumption_tool", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function fensavo_search_consumption_tool(ByVal company_id As String, ByVal company_key As String, ByVal searchString As String, ByVal strToolGroup As String) As System.Data.DataSet
            ' The search string goes in before the group, matching the parameter order the server
            ' expects.
            Dim results() As Object = Me.Invoke("fensavo_search_consumption_tool", New Object() {company_id, company_key, searchString, strToolGroup})
            ' Each search yields a new DataSet deserialized from the reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Background start of the search; pair with the End method below.
        ''' </summary>
        Public Overloads Function Beginfensavo_search_consumption_tool(ByVal company_id As String, ByVal company_key As String, ByVal searchString As String, ByVal strToolGroup As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_search_consumption_tool", New Object() {company_id, company_key, searchString, strToolGroup}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the search reply and returns it as a DataSet, or rethrows the call's failure.
        ''' </summary>
        Public Overloads Function Endfensavo_search_consumption_tool(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the event-based search with no user state.
        ''' </summary>
        Public Overloads Sub fensavo_search_consumption_toolAsync(ByVal company_id As String, ByVal company_key As String, ByVal searchString As String, ByVal strToolGroup As String)
            Me.fensavo_search_consumption_toolAsync(company_id, company_key, searchString, strToolGroup, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based search; overlapping searches can be told apart by passing a distinct
        ''' userState to each.
        ''' </summary>
        Public Overloads Sub fensavo_search_consumption_toolAsync(ByVal company_id As String, ByVal company_key As String, ByVal searchString As String, ByVal strToolGroup As String, ByVal userState As Object)
            If (Me.fensavo_search_consumption_toolOperationCompleted Is Nothing) Then
                Me.fensavo_search_consumption_toolOperationCompleted = AddressOf Me.Onfensavo_search_consumption_toolOperationCompleted
            End If
            ' The completion delegate and userState go to InvokeAsync alongside the four-value
            ' argument array.
            Me.InvokeAsync("fensavo_search_consumption_tool", New Object() {company_id, company_key, searchString, strToolGroup}, Me.fensavo_search_consumption_toolOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the Completed event for the search, carrying the DataSet or the error.
        ''' </summary>
        Private Sub Onfensavo_search_consumption_toolOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_search_consumption_toolCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_search_consumption_toolCompleted(Me, New fensavo_search_consumption_toolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lookup of one tool's details by id, returning a DataSet; the id goes in an element named
        ''' strTool_id, taken from the parameter name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_consumption_tool_info_by_id", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function fensavo_get_consumption_tool_info_by_id(ByVal company_id As String, ByVal company_key As String, ByVal strTool_id As String) As System.Data.DataSet
            ' Three arguments, with the tool id last.
            Dim results() As Object = Me.Invoke("fensavo_get_consumption_tool_info_by_id", New Object() {company_id, company_key, strTool_id})
            ' Unboxes the DataSet built from the reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Background start of the lookup; the DataSet is read with the End method below.
        ''' </summary>
        Public Overloads Function Beginfensavo_get_consumption_tool_info_by_id(ByVal company_id As String, ByVal company_key As String, ByVal strTool_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_consumption_tool_info_by_id", New Object() {company_id, company_key, strTool_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the lookup reply is in and returns its DataSet.
        ''' </summary>
        Public Overloads Function Endfensavo_get_consumption_tool_info_by_id(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the event-based lookup with Nothing as user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_consumption_tool_info_by_idAsync(ByVal company_id As String, ByVal company_key As String, ByVal strTool_id As String)
            Me.fensavo_get_consumption_tool_info_by_idAsync(company_id, company_key, strTool_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the lookup; the completion delegate is created on first use and
        ''' reused afterwards.
        ''' </summary>
        Public Overloads Sub fensavo_get_consumption_tool_info_by_idAsync(ByVal company_id As String, ByVal company_key As String, ByVal strTool_id As String, ByVal userState As Object)
            If (Me.fensavo_get_consumption_tool_info_by_idOperationCompleted Is Nothing) Then
                Me.fensavo_get_consumption_tool_info_by_idOperationCompleted = AddressOf Me.Onfensavo_get_consumption_tool_info_by_idOperationCompleted
            End If
            ' Posts the lookup through InvokeAsync with the cached completion delegate and the
            ' caller's state.
            Me.InvokeAsync("fensavo_get_consumption_tool_info_by_id", New Object() {company_id, company_key, strTool_id}, Me.fensavo_get_consumption_tool_info_by_idOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
