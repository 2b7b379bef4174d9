' Client proxy operations that call a SOAP web service over HTTP: listing tools for a card number,
' fetching top deviations, fetching companies with report runners, internal activities or print
' jobs, and reading, updating, creating and listing system messages and the users that have them.
' Each operation comes in three shapes built on the inherited SoapHttpClientProtocol: a blocking
' call through Invoke, a Begin/End pair through BeginInvoke and EndInvoke, and an event-based
' Async overload pair through InvokeAsync. The Async path creates one completion delegate per
' operation on first use, stores it on this instance and reuses it. That private handler unpacks
' InvokeCompletedEventArgs and raises the operation's Completed event only when a handler is
' attached. Blocking and End methods return element 0 of the result array, cast to the operation's
' declared return type.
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
        ''' Completion handler for the status-update operation's event-based call. InvokeAsync
        ''' passes it the finished call's InvokeCompletedEventArgs, and it copies Results, Error,
        ''' Cancelled and UserState into the operation's own event args without inspecting them. A
        ''' failed call therefore reaches subscribers through Error instead of being thrown here.
        ''' </summary>
        Private Sub Onfensavo_update_system_message_statusOperationCompleted(ByVal arg As Object)
            ' The event's delegate field is Nothing while no handler is subscribed. In that case
            ' nothing is raised and the call's outcome, including any error, is dropped without
            ' notice.
            If (Not (Me.fensavo_update_system_message_statusCompletedEvent) Is Nothing) Then
                ' The SendOrPostCallback signature forces the argument to be typed Object, so
                ' CType turns it back into InvokeCompletedEventArgs. Any other object would make
                ' this cast throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_system_message_statusCompleted(Me, New fensavo_update_system_message_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first string is sent as the SOAPAction header. With Literal use and Wrapped style,
        ''' the request body is one element named after the operation in the request namespace, with
        ''' a child element per parameter named after that parameter, so renaming a parameter
        ''' changes what the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_show_tool_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_show_tool_list(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String) As System.Data.DataSet
            ' Invoke looks up this method's SOAP metadata by the string name, so the string must
            ' match the method name exactly. Arguments are serialized by position, so the array
            ' must follow the signature order: company_id, company_key, strCard_no. The call
            ' blocks until the response arrives, and a SOAP fault surfaces as a SoapException.
            Dim results() As Object = Me.Invoke("fensavo_show_tool_list", New Object() {company_id, company_key, strCard_no})
            ' The return value is the first and only element of the result array. The cast throws
            ' if the deserialized object is not a DataSet, and passes Nothing through unchanged.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking. callback runs when the response is in, and
        ''' asyncState is exposed on the returned IAsyncResult so the caller can tell its calls
        ''' apart; neither is sent to the server.
        ''' </summary>
        Public Function Beginfensavo_show_tool_list(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same operation name and argument order as the blocking call, because both
            ' paths resolve the same method metadata.
            Return Me.BeginInvoke("fensavo_show_tool_list", New Object() {company_id, company_key, strCard_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by the Begin method above. It waits if the response has not
        ''' arrived yet, and any SOAP fault or transport error from the call is thrown here rather
        ''' than in Begin.
        ''' </summary>
        Public Function Endfensavo_show_tool_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so the Completed handler sees UserState as Nothing and
        ''' cannot tell overlapping tool-list calls apart.
        ''' </summary>
        Public Overloads Sub fensavo_show_tool_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String)
            Me.fensavo_show_tool_listAsync(company_id, company_key, strCard_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form: nothing is returned. The outcome arrives later through the tool-list
        ''' Completed event, and userState is carried through unchanged to that event's args.
        ''' </summary>
        Public Overloads Sub fensavo_show_tool_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal userState As Object)
            ' The completion delegate is built only on the first Async call on this instance and
            ' then reused, so each later call skips allocating a new delegate.
            If (Me.fensavo_show_tool_listOperationCompleted Is Nothing) Then
                Me.fensavo_show_tool_listOperationCompleted = AddressOf Me.Onfensavo_show_tool_listOperationCompleted
            End If
            ' InvokeAsync records the caller's synchronization context when the call starts. The
            ' handler above, and so the Completed event, runs on that context (on a UI thread, for
            ' example) when the response or error comes back.
            Me.InvokeAsync("fensavo_show_tool_list", New Object() {company_id, company_key, strCard_no}, Me.fensavo_show_tool_listOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the finished tool-list call into its typed event. The raw Results array goes
        ''' across as is, and Cancelled is set when the call was stopped through CancelAsync with
        ''' the same userState.
        ''' </summary>
        Private Sub Onfensavo_show_tool_listOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_show_tool_listCompletedEvent) Is Nothing) Then
                ' Same unboxing as the other handlers; the args come from the InvokeAsync call
                ' issued in the Async overload above.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_show_tool_listCompleted(Me, New fensavo_show_tool_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wrapped document/literal binding as the other operations. The operation name in the
        ''' action must stay identical to the string passed to Invoke, BeginInvoke and InvokeAsync
        ''' below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_n_top_deviations_15_2_155", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_n_top_deviations_15_2_155(ByVal company_id As String, ByVal company_key As String, ByVal top_n As Integer, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String) As System.Data.DataSet
            ' Ten arguments are sent in signature order. top_n is the only non-string and is boxed
            ' as an Integer, so with top_n = 5 element 2 of the array holds a boxed 5 and is
            ' written as an integer element. The date, shift and part bounds travel as plain
            ' strings; nothing here parses or checks their format or order.
            Dim results() As Object = Me.Invoke("fensavo_get_n_top_deviations_15_2_155", New Object() {company_id, company_key, top_n, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part})
            ' The DataSet comes from slot 0. How many rows come back for a given top_n is decided
            ' by the server, not checked here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The Begin variant carries the same ten values; the two trailing parameters only control
        ''' how the caller is notified.
        ''' </summary>
        Public Function Beginfensavo_get_n_top_deviations_15_2_155(ByVal company_id As String, ByVal company_key As String, ByVal top_n As Integer, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_n_top_deviations_15_2_155", New Object() {company_id, company_key, top_n, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke rethrows any failure of the remote deviation call before the cast in the next
        ''' line runs.
        ''' </summary>
        Public Function Endfensavo_get_n_top_deviations_15_2_155(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards all ten values, plus Nothing as userState, to the overload below.
        ''' </summary>
        Public Overloads Sub fensavo_get_n_top_deviations_15_2_155Async(ByVal company_id As String, ByVal company_key As String, ByVal top_n As Integer, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String)
            Me.fensavo_get_n_top_deviations_15_2_155Async(company_id, company_key, top_n, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part, Nothing)
        End Sub
        
        ''' <summary>
        ''' The InvokeAsync argument array below must list the values in the same order as the
        ''' blocking version, since both are serialized against the same method signature.
        ''' </summary>
        Public Overloads Sub fensavo_get_n_top_deviations_15_2_155Async(ByVal company_id As String, ByVal company_key As String, ByVal top_n As Integer, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal userState As Object)
            ' The deviation operation's completion delegate is created on first use and kept for
            ' every later call.
            If (Me.fensavo_get_n_top_deviations_15_2_155OperationCompleted Is Nothing) Then
                Me.fensavo_get_n_top_deviations_15_2_155OperationCompleted = AddressOf Me.Onfensavo_get_n_top_deviations_15_2_155OperationCompleted
            End If
            ' The ten-element array is built fresh for each call, so values changed by the caller
            ' after this line do not affect the request.
            Me.InvokeAsync("fensavo_get_n_top_deviations_15_2_155", New Object() {company_id, company_key, top_n, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part}, Me.fensavo_get_n_top_deviations_15_2_155OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the deviation Completed event with the untouched Results array; a handler should
        ''' check Error and Cancelled before reading the result.
        ''' </summary>
        Private Sub Onfensavo_get_n_top_deviations_15_2_155OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_n_top_deviations_15_2_155CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_n_top_deviations_15_2_155Completed(Me, New fensavo_get_n_top_deviations_15_2_155CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Report-runner lookup, bound like the others: the wrapped request element carries
        ''' company_id, company_key and installation as child elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_company_with_report_runner_15_2_156", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_company_with_report_runner_15_2_156(ByVal company_id As String, ByVal company_key As String, ByVal installation As String) As System.Data.DataSet
            ' Three strings in signature order: the company_id and company_key pair that leads
            ' most calls in this class, then installation.
            Dim results() As Object = Me.Invoke("fensavo_get_company_with_report_runner_15_2_156", New Object() {company_id, company_key, installation})
            ' Casts slot 0 to DataSet; a response whose return element is not a DataSet makes this
            ' throw instead of returning.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the report-runner call; the returned IAsyncResult must later be handed to
        ''' the matching End method.
        ''' </summary>
        Public Function Beginfensavo_get_company_with_report_runner_15_2_156(ByVal company_id As String, ByVal company_key As String, ByVal installation As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_company_with_report_runner_15_2_156", New Object() {company_id, company_key, installation}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the report-runner call ends and rethrows its error, if any.
        ''' </summary>
        Public Function Endfensavo_get_company_with_report_runner_15_2_156(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_get_company_with_report_runner_15_2_156Async(ByVal company_id As String, ByVal company_key As String, ByVal installation As String)
            Me.fensavo_get_company_with_report_runner_15_2_156Async(company_id, company_key, installation, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_company_with_report_runner_15_2_156Async(ByVal company_id As String, ByVal company_key As String, ByVal installation As String, ByVal userState As Object)
            ' Creates the report-runner completion delegate only once per instance.
            If (Me.fensavo_get_company_with_report_runner_15_2_156OperationCompleted Is Nothing) Then
                Me.fensavo_get_company_with_report_runner_15_2_156OperationCompleted = AddressOf Me.Onfensavo_get_company_with_report_runner_15_2_156OperationCompleted
            End If
            ' Starts the call; the result comes back only through the report-runner Completed
            ' event.
            Me.InvokeAsync("fensavo_get_company_with_report_runner_15_2_156", New Object() {company_id, company_key, installation}, Me.fensavo_get_company_with_report_runner_15_2_156OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Passes Results, Error, Cancelled and UserState on unchanged. When no handler is
        ''' attached, the completed call is discarded.
        ''' </summary>
        Private Sub Onfensavo_get_company_with_report_runner_15_2_156OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_company_with_report_runner_15_2_156CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_company_with_report_runner_15_2_156Completed(Me, New fensavo_get_company_with_report_runner_15_2_156CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is split across two literals joined with &amp;. Together they still
        ''' form a constant, so the attribute receives the full operation name; any edit must keep
        ''' the joined text identical to the name used in Invoke below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_company_with_internal_activities_15_2_1" & _ 
            "56", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_company_with_internal_activities_15_2_156(ByVal company_id As String, ByVal company_key As String, ByVal installation As String) As System.Data.DataSet
            ' Sends company_id, company_key and installation, in that order, to the
            ' internal-activities operation and blocks for the reply.
            Dim results() As Object = Me.Invoke("fensavo_get_company_with_internal_activities_15_2_156", New Object() {company_id, company_key, installation})
            ' Element 0 of the response is the DataSet; no other element is read.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the internal-activities call, with the same argument order as the
        ''' blocking form.
        ''' </summary>
        Public Function Beginfensavo_get_company_with_internal_activities_15_2_156(ByVal company_id As String, ByVal company_key As String, ByVal installation As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_company_with_internal_activities_15_2_156", New Object() {company_id, company_key, installation}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows the call's failure if there was one, then casts the first result to DataSet.
        ''' </summary>
        Public Function Endfensavo_get_company_with_internal_activities_15_2_156(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_company_with_internal_activities_15_2_156Async(ByVal company_id As String, ByVal company_key As String, ByVal installation As String)
            Me.fensavo_get_company_with_internal_activities_15_2_156Async(company_id, company_key, installation, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based internal-activities call; userState travels to the Completed event
        ''' untouched.
        ''' </summary>
        Public Overloads Sub fensavo_get_company_with_internal_activities_15_2_156Async(ByVal company_id As String, ByVal company_key As String, ByVal installation As String, ByVal userState As Object)
            ' The completion delegate for this operation is built lazily and shared by all later
            ' calls on this instance.
            If (Me.fensavo_get_company_with_internal_activities_15_2_156OperationCompleted Is Nothing) Then
                Me.fensavo_get_company_with_internal_activities_15_2_156OperationCompleted = AddressOf Me.Onfensavo_get_company_with_internal_activities_15_2_156OperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_company_with_internal_activities_15_2_156", New Object() {company_id, company_key, installation}, Me.fensavo_get_company_with_internal_activities_15_2_156OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raised on the context captured when the Async call started; if nobody has subscribed,
        ''' the outcome is dropped.
        ''' </summary>
        Private Sub Onfensavo_get_company_with_internal_activities_15_2_156OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_company_with_internal_activities_15_2_156CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_company_with_internal_activities_15_2_156Completed(Me, New fensavo_get_company_with_internal_activities_15_2_156CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Print-job lookup: the only operation in this file that sends nothing beyond company_id
        ''' and company_key.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_company_with_print_job", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_company_with_print_job(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Two-element argument array, so the wrapped request carries just two child elements.
            Dim results() As Object = Me.Invoke("fensavo_get_company_with_print_job", New Object() {company_id, company_key})
            ' Returns the DataSet from slot 0, or Nothing if the server sent none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form with the same two arguments.
        ''' </summary>
        Public Function Beginfensavo_get_company_with_print_job(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_company_with_print_job", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the print-job call, rethrowing any error first.
        ''' </summary>
        Public Function Endfensavo_get_company_with_print_job(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_company_with_print_jobAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_company_with_print_jobAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_company_with_print_jobAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The print-job completion delegate is created once and reused.
            If (Me.fensavo_get_company_with_print_jobOperationCompleted Is Nothing) Then
                Me.fensavo_get_company_with_print_jobOperationCompleted = AddressOf Me.Onfensavo_get_company_with_print_jobOperationCompleted
            End If
            ' Starts the call; the Completed event carries the outcome.
            Me.InvokeAsync("fensavo_get_company_with_print_job", New Object() {company_id, company_key}, Me.fensavo_get_company_with_print_jobOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Copies the finished call's four values into the print-job event args and raises the
        ''' event only if a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_get_company_with_print_jobOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_company_with_print_jobCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_company_with_print_jobCompleted(Me, New fensavo_get_company_with_print_jobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The last-checked reader is one of the two operations here whose result is a plain String
        ''' rather than a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_last_checked_sys_messages", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_last_checked_sys_messages(ByVal company_id As String, ByVal company_key As String, ByVal username As String) As String
            ' Sends company_id, company_key and username, in that order.
            Dim results() As Object = Me.Invoke("fensavo_get_last_checked_sys_messages", New Object() {company_id, company_key, username})
            ' CType leaves a Nothing result as Nothing, so callers must handle a missing value
            ' before using the text.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form of the last-checked reader.
        ''' </summary>
        Public Function Beginfensavo_get_last_checked_sys_messages(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_last_checked_sys_messages", New Object() {company_id, company_key, username}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same String cast as the blocking form, after EndInvoke has rethrown any failure.
        ''' </summary>
        Public Function Endfensavo_get_last_checked_sys_messages(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_last_checked_sys_messagesAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String)
            Me.fensavo_get_last_checked_sys_messagesAsync(company_id, company_key, username, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_last_checked_sys_messagesAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal userState As Object)
            ' Lazily creates the last-checked completion delegate.
            If (Me.fensavo_get_last_checked_sys_messagesOperationCompleted Is Nothing) Then
                Me.fensavo_get_last_checked_sys_messagesOperationCompleted = AddressOf Me.Onfensavo_get_last_checked_sys_messagesOperationCompleted
            End If
            ' Starts the last-checked read; the String result reaches subscribers inside the event
            ' args' Results array.
            Me.InvokeAsync("fensavo_get_last_checked_sys_messages", New Object() {company_id, company_key, username}, Me.fensavo_get_last_checked_sys_messagesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the last-checked Completed event with the untouched Results array; a handler
        ''' should check Error and Cancelled before reading the result.
        ''' </summary>
        Private Sub Onfensavo_get_last_checked_sys_messagesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_last_checked_sys_messagesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_last_checked_sys_messagesCompleted(Me, New fensavo_get_last_checked_sys_messagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The last-checked writer returns a Boolean. Its last_checked parameter is a String, the
        ''' same type the reader above returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_last_checked_sys_messages", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_last_checked_sys_messages(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal last_checked As String) As Boolean
            ' Four strings in signature order; username comes before last_checked, and swapping
            ' them would write each value into the other's element.
            Dim results() As Object = Me.Invoke("fensavo_update_last_checked_sys_messages", New Object() {company_id, company_key, username, last_checked})
            ' With Option Strict Off, CType turns a Nothing slot into False rather than throwing,
            ' so a False result does not show on its own whether the server refused or returned
            ' nothing.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin form; it carries the same four values as the blocking call.
        ''' </summary>
        Public Function Beginfensavo_update_last_checked_sys_messages(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal last_checked As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_last_checked_sys_messages", New Object() {company_id, company_key, username, last_checked}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same Boolean cast, applied after EndInvoke rethrows any failure.
        ''' </summary>
        Public Function Endfensavo_update_last_checked_sys_messages(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_update_last_checked_sys_messagesAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal last_checked As String)
            Me.fensavo_update_last_checked_sys_messagesAsync(company_id, company_key, username, last_checked, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_last_checked_sys_messagesAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal last_checked As String, ByVal userState As Object)
            ' The update operation's completion delegate is created only once.
            If (Me.fensavo_update_last_checked_sys_messagesOperationCompleted Is Nothing) Then
                Me.fensavo_update_last_checked_sys_messagesOperationCompleted = AddressOf Me.Onfensavo_update_last_checked_sys_messagesOperationCompleted
            End If
            ' Starts the update without blocking; the Boolean arrives through the Completed event.
            Me.InvokeAsync("fensavo_update_last_checked_sys_messages", New Object() {company_id, company_key, username, last_checked}, Me.fensavo_update_last_checked_sys_messagesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Hands the update's outcome to subscribers unchanged, or drops it when no handler is
        ''' attached.
        ''' </summary>
        Private Sub Onfensavo_update_last_checked_sys_messagesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_last_checked_sys_messagesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_last_checked_sys_messagesCompleted(Me, New fensavo_update_last_checked_sys_messagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike its neighbours, this call sends no company_key, and company_id is the last
        ''' argument rather than the first.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_system_messages", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_system_messages(ByVal username As String, ByVal last_message_time As String, ByVal application As String, ByVal company_id As String) As System.Data.DataSet
            ' The array order is username, last_message_time, application, company_id. Copying the
            ' company_id-first pattern from the other calls would put each value into the wrong
            ' element.
            Dim results() As Object = Me.Invoke("fensavo_get_system_messages", New Object() {username, last_message_time, application, company_id})
            ' Returns the DataSet in slot 0. last_message_time is passed through as text and never
            ' checked here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form, with the same unusual argument order as the blocking call.
        ''' </summary>
        Public Function Beginfensavo_get_system_messages(ByVal username As String, ByVal last_message_time As String, ByVal application As String, ByVal company_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_system_messages", New Object() {username, last_message_time, application, company_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the system-messages call and casts its first result.
        ''' </summary>
        Public Function Endfensavo_get_system_messages(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_system_messagesAsync(ByVal username As String, ByVal last_message_time As String, ByVal application As String, ByVal company_id As String)
            Me.fensavo_get_system_messagesAsync(username, last_message_time, application, company_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_system_messagesAsync(ByVal username As String, ByVal last_message_time As String, ByVal application As String, ByVal company_id As String, ByVal userState As Object)
            ' Creates the system-messages completion delegate on first use.
            If (Me.fensavo_get_system_messagesOperationCompleted Is Nothing) Then
                Me.fensavo_get_system_messagesOperationCompleted = AddressOf Me.Onfensavo_get_system_messagesOperationCompleted
            End If
            ' Starts the request; the DataSet comes back through the system-messages Completed
            ' event.
            Me.InvokeAsync("fensavo_get_system_messages", New Object() {username, last_message_time, application, company_id}, Me.fensavo_get_system_messagesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raised on the context captured at the start; Error carries any failure of the call.
        ''' </summary>
        Private Sub Onfensavo_get_system_messagesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_system_messagesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_system_messagesCompleted(Me, New fensavo_get_system_messagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Message creation takes eight arguments and returns a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_system_message_15_2_157", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_system_message_15_2_157(ByVal company_id As String, ByVal company_key As String, ByVal strMessage_type As String, ByVal strMessage_From As String, ByVal strMessage_To As String, ByVal strSubject As String, ByVal strMessage As String, ByVal bolSystem_message As Boolean) As Boolean
            ' The last element, bolSystem_message, is boxed as a Boolean and serialized as a
            ' boolean element. The six strings before it must keep the order company_id,
            ' company_key, type, from, to, subject, message.
            Dim results() As Object = Me.Invoke("fensavo_create_system_message_15_2_157", New Object() {company_id, company_key, strMessage_type, strMessage_From, strMessage_To, strSubject, strMessage, bolSystem_message})
            ' A Nothing slot would become False under CType, in the same way as the last-checked
            ' update above.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin form; it carries the same eight values plus the two notification parameters, which
        ''' are not sent.
        ''' </summary>
        Public Function Beginfensavo_create_system_message_15_2_157(ByVal company_id As String, ByVal company_key As String, ByVal strMessage_type As String, ByVal strMessage_From As String, ByVal strMessage_To As String, ByVal strSubject As String, ByVal strMessage As String, ByVal bolSystem_message As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_create_system_message_15_2_157", New Object() {company_id, company_key, strMessage_type, strMessage_From, strMessage_To, strSubject, strMessage, bolSystem_message}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke rethrows a failed create before the Boolean cast.
        ''' </summary>
        Public Function Endfensavo_create_system_message_15_2_157(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards the eight values with a Nothing userState.
        ''' </summary>
        Public Overloads Sub fensavo_create_system_message_15_2_157Async(ByVal company_id As String, ByVal company_key As String, ByVal strMessage_type As String, ByVal strMessage_From As String, ByVal strMessage_To As String, ByVal strSubject As String, ByVal strMessage As String, ByVal bolSystem_message As Boolean)
            Me.fensavo_create_system_message_15_2_157Async(company_id, company_key, strMessage_type, strMessage_From, strMessage_To, strSubject, strMessage, bolSystem_message, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_create_system_message_15_2_157Async(ByVal company_id As String, ByVal company_key As String, ByVal strMessage_type As String, ByVal strMessage_From As String, ByVal strMessage_To As String, ByVal strSubject As String, ByVal strMessage As String, ByVal bolSystem_message As Boolean, ByVal userState As Object)
            ' The create operation's completion delegate is built once per instance.
            If (Me.fensavo_create_system_message_15_2_157OperationCompleted Is Nothing) Then
                Me.fensavo_create_system_message_15_2_157OperationCompleted = AddressOf Me.Onfensavo_create_system_message_15_2_157OperationCompleted
            End If
            ' A fresh argument array is built for each send, so the same userState can be used to
            ' tell overlapping create calls apart in the handler.
            Me.InvokeAsync("fensavo_create_system_message_15_2_157", New Object() {company_id, company_key, strMessage_type, strMessage_From, strMessage_To, strSubject, strMessage, bolSystem_message}, Me.fensavo_create_system_message_15_2_157OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the create Completed event with the untouched Results array; a handler should
        ''' check Error and Cancelled before reading the result.
        ''' </summary>
        Private Sub Onfensavo_create_system_message_15_2_157OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_create_system_message_15_2_157CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_create_system_message_15_2_157Completed(Me, New fensavo_create_system_message_15_2_157CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' User lookup: company_id and company_key are sent first, and active_company_id is a
        ''' separate third value, so the two company identifiers may differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_user_with_sys_message_for_company", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_user_with_sys_message_for_company(ByVal company_id As String, ByVal company_key As String, ByVal active_company_id As String) As System.Data.DataSet
            ' Three strings in signature order; mixing up company_id and active_company_id would
            ' still go through, because both are plain strings.
            Dim results() As Object = Me.Invoke("fensavo_get_user_with_sys_message_for_company", New Object() {company_id, company_key, active_company_id})
            ' Returns the first result as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the user lookup.
        ''' </summary>
        Public Function Beginfensavo_get_user_with_sys_message_for_company(ByVal company_id As String, ByVal company_key As String, ByVal active_company_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_user_with_sys_message_for_company", New Object() {company_id, company_key, active_company_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the lookup, rethrowing any remote error.
        ''' </summary>
        Public Function Endfensavo_get_user_with_sys_message_for_company(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_user_with_sys_message_for_companyAsync(ByVal company_id As String, ByVal company_key As String, ByVal active_company_id As String)
            Me.fensavo_get_user_with_sys_message_for_companyAsync(company_id, company_key, active_company_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_user_with_sys_message_for_companyAsync(ByVal company_id As String, ByVal company_key As String, ByVal active_company_id As String, ByVal userState As Object)
            ' The user-lookup completion delegate is created lazily and reused.
            If (Me.fensavo_get_user_with_sys_message_for_companyOperationCompleted Is Nothing) Then
                Me.fensavo_get_user_with_sys_message_for_companyOperationCompleted = AddressOf Me.Onfensavo_get_user_with_sys_message_for_companyOperationCompleted
            End If
            ' Starts the lookup; its outcome arrives only through the Completed event.
            Me.InvokeAsync("fensavo_get_user_with_sys_message_for_company", New Object() {company_id, company_key, active_company_id}, Me.fensavo_get_user_with_sys_message_for_companyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Copies Results, Error, Cancelled and UserState into the user-lookup event args; without
        ''' a subscriber the outcome is discarded.
        ''' </summary>
        Private Sub Onfensavo_get_user_with_sys_message_for_companyOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_user_with_sys_message_for_companyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_user_with_sys_message_for_companyCompleted(Me, New fensavo_get_user_with_sys_message_for_companyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
