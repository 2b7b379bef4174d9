' Client-side proxy calls for a SOAP web service, covering follow-up queries over internal
' activities that return DataSets and the create, update, delete and load operations for stored
' report layouts. Each remote operation is offered in up to three styles, and each style goes
' through inherited SoapHttpClientProtocol machinery: a blocking call through Invoke, a Begin/End
' pair through BeginInvoke and EndInvoke, and an event-based Async overload through InvokeAsync.
' The Async overload's completion goes to a private handler that raises a Completed event.
' Arguments travel as a positional object array, and results come back as an object array whose
' element 0 is the return value. The event-based path keeps one lazily created completion delegate
' per operation on the instance, and it only delivers results to handlers attached before the call
' finishes.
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
        ''' Starts the summary query and returns at once without waiting for the server. When the
        ''' response arrives, the base protocol invokes callback. The IAsyncResult carries
        ''' asyncState back unchanged, so one callback can tell several outstanding calls apart.
        ''' </summary>
        Public Function Beginfensavo_get_internal_activity_follow_up_summary(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal internal_activity_status As String, ByVal internal_activity_type As String, ByVal rows() As Integer, ByVal from_activity As String, ByVal to_activity As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The protocol serializes by position, so the array must list the arguments in exactly
            ' the order the SOAP message expects. Here rows sits at index 16 and to_activity at
            ' index 18, giving 19 elements. Swapping from_activity and to_activity would still
            ' compile but would send each value under the other's element. The first string is the
            ' operation name the base class uses to look up the method's serialization metadata,
            ' so it must match an attributed method of this class exactly.
            Return Me.BeginInvoke("fensavo_get_internal_activity_follow_up_summary", New Object() {company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, internal_activity_status, internal_activity_type, rows, from_activity, to_activity}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by the Begin method. If the response has not arrived yet,
        ''' EndInvoke blocks until it does. A SOAP fault or transport failure surfaces here as an
        ''' exception, not in the Begin call.
        ''' </summary>
        Public Function Endfensavo_get_internal_activity_follow_up_summary(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The return value is at index 0 of the response array. CType turns it into a DataSet
            ' reference, and a null returned value becomes Nothing rather than failing the cast.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a userState of Nothing. Overlapping calls made through this overload on
        ''' one proxy therefore share the same state key, and the completion event cannot tell them
        ''' apart.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_follow_up_summaryAsync(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal internal_activity_status As String, ByVal internal_activity_type As String, ByVal rows() As Integer, ByVal from_activity As String, ByVal to_activity As String)
            Me.fensavo_get_internal_activity_follow_up_summaryAsync(company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, internal_activity_status, internal_activity_type, rows, from_activity, to_activity, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based variant that returns immediately and delivers the result through the summary
        ''' Completed event. The event is raised through the synchronization context captured when
        ''' the call starts, so a call started from a UI thread gets its handler run back on that
        ''' thread.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_follow_up_summaryAsync(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal internal_activity_status As String, ByVal internal_activity_type As String, ByVal rows() As Integer, ByVal from_activity As String, ByVal to_activity As String, ByVal userState As Object)
            ' The completion delegate is built once and cached in a field, so repeated calls reuse
            ' one delegate instead of allocating a new one each time. The check is a plain null
            ' test with no locking.
            If (Me.fensavo_get_internal_activity_follow_up_summaryOperationCompleted Is Nothing) Then
                Me.fensavo_get_internal_activity_follow_up_summaryOperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_follow_up_summaryOperationCompleted
            End If
            ' The base protocol keys outstanding event-based calls by userState, so two
            ' overlapping calls on the same proxy need different values. For example, passing 1
            ' and then 2 lets both run, while reusing one value as the first call is still pending
            ' gets the second call rejected with an error. The inherited CancelAsync takes the
            ' same userState to cancel a call.
            Me.InvokeAsync("fensavo_get_internal_activity_follow_up_summary", New Object() {company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, internal_activity_status, internal_activity_type, rows, from_activity, to_activity}, Me.fensavo_get_internal_activity_follow_up_summaryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the base protocol finishes the call, receiving the InvokeCompletedEventArgs it
        ''' built. It copies the result array, error, cancellation flag and userState into the
        ''' operation-specific args type so handlers get typed access.
        ''' </summary>
        Private Sub Onfensavo_get_internal_activity_follow_up_summaryOperationCompleted(ByVal arg As Object)
            ' The event's backing field is Nothing while no handler is attached. In that case the
            ' result, and any error, is dropped without notice, so subscribe before starting the
            ' call.
            If (Not (Me.fensavo_get_internal_activity_follow_up_summaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The error is passed on rather than thrown, so a failed or cancelled call still
                ' raises the event. A handler must check Error and Cancelled before reading the
                ' result.
                RaiseEvent fensavo_get_internal_activity_follow_up_summaryCompleted(Me, New fensavo_get_internal_activity_follow_up_summaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute's first argument is the SOAPAction header value, joined from two literals
        ''' with &amp;. The mid-word split is only a line continuation, so editing either half
        ''' changes the action the server receives. Literal use with Wrapped style sends the
        ''' parameters as child elements of one element named after the operation, in the request
        ''' namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_follow_up_ch"& _ 
            "ecklist", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activity_follow_up_checklist(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal internal_activity_status As String, ByVal internal_activity_type As String, ByVal rows() As Integer, ByVal record_link As String) As System.Data.DataSet
            ' Blocks the calling thread until the response arrives or the inherited Timeout
            ' elapses. The array has 18 elements, with record_link at index 17 in place of the
            ' from_activity and to_activity pair that the summary operations send at 17 and 18.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_follow_up_checklist", New Object() {company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, internal_activity_status, internal_activity_type, rows, record_link})
            ' Invoke has already thrown a SoapException for a server fault, so reaching this line
            ' means a response body was read and deserialized.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Builds the same 18-element array as the blocking checklist call. Both variants name the
        ''' same operation, so both arrays must match the parameter list of the attributed method
        ''' the serializer writes from.
        ''' </summary>
        Public Function Beginfensavo_get_internal_activity_follow_up_checklist(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal internal_activity_status As String, ByVal internal_activity_type As String, ByVal rows() As Integer, ByVal record_link As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_internal_activity_follow_up_checklist", New Object() {company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, internal_activity_status, internal_activity_type, rows, record_link}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Call this once for each Begin call, passing the IAsyncResult that Begin returned. It
        ''' waits if the response is still pending and rethrows any fault the call produced.
        ''' </summary>
        Public Function Endfensavo_get_internal_activity_follow_up_checklist(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. Callers that need to run several checklist requests at once
        ''' on one proxy must use the overload below with distinct state objects.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_follow_up_checklistAsync(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal internal_activity_status As String, ByVal internal_activity_type As String, ByVal rows() As Integer, ByVal record_link As String)
            Me.fensavo_get_internal_activity_follow_up_checklistAsync(company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, internal_activity_status, internal_activity_type, rows, record_link, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate field is specific to this operation, so checklist completions never reach
        ''' the summary handler even though both use the same inherited InvokeAsync.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_follow_up_checklistAsync(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal internal_activity_status As String, ByVal internal_activity_type As String, ByVal rows() As Integer, ByVal record_link As String, ByVal userState As Object)
            If (Me.fensavo_get_internal_activity_follow_up_checklistOperationCompleted Is Nothing) Then
                Me.fensavo_get_internal_activity_follow_up_checklistOperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_follow_up_checklistOperationCompleted
            End If
            ' Whatever object is given as userState comes back untouched as UserState on the
            ' completed event args. For example, passing a row index of 7 lets the handler place
            ' the returned DataSet against row 7 without keeping its own lookup.
            Me.InvokeAsync("fensavo_get_internal_activity_follow_up_checklist", New Object() {company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, internal_activity_status, internal_activity_type, rows, record_link}, Me.fensavo_get_internal_activity_follow_up_checklistOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Follows the same pattern as the other completion handlers but raises only the checklist
        ''' Completed event. A subscriber to another operation's event is not notified.
        ''' </summary>
        Private Sub Onfensavo_get_internal_activity_follow_up_checklistOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the finished call's result and error are discarded here.
            If (Not (Me.fensavo_get_internal_activity_follow_up_checklistCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_internal_activity_follow_up_checklistCompleted(Me, New fensavo_get_internal_activity_follow_up_checklistCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same wrapping and literal rules as the checklist operation. Its SOAPAction is
        ''' also split across two literals that must stay contiguous.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_follow_up_ch"& _ 
            "ecklist_summary", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activity_follow_up_checklist_summary(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal internal_activity_status As String, ByVal internal_activity_type As String, ByVal rows() As Integer, ByVal from_activity As String, ByVal to_activity As String) As System.Data.DataSet
            ' The argument order is identical to the summary query, 19 elements ending with
            ' from_activity and to_activity. The request differs only by operation name, so a
            ' mistyped name string would send the right arguments to the wrong operation.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_follow_up_checklist_summary", New Object() {company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, internal_activity_status, internal_activity_type, rows, from_activity, to_activity})
            ' Returns Nothing when the response carried no DataSet, so callers should test for
            ' Nothing before reading Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The returned IAsyncResult must be passed to
        ''' Endfensavo_get_internal_activity_follow_up_checklist_summary.
        ''' </summary>
        Public Function Beginfensavo_get_internal_activity_follow_up_checklist_summary(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal internal_activity_status As String, ByVal internal_activity_type As String, ByVal rows() As Integer, ByVal from_activity As String, ByVal to_activity As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback may run on a different thread from the caller. Unlike the event-based
            ' overloads, nothing here marshals back to a UI context, so UI updates from the
            ' callback need their own marshalling.
            Return Me.BeginInvoke("fensavo_get_internal_activity_follow_up_checklist_summary", New Object() {company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, internal_activity_status, internal_activity_type, rows, from_activity, to_activity}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks if the call has not finished, and throws the call's fault or transport error
        ''' here.
        ''' </summary>
        Public Function Endfensavo_get_internal_activity_follow_up_checklist_summary(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a userState of Nothing, so overlapping checklist summary calls made this
        ''' way on one proxy conflict over the same state key.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_follow_up_checklist_summaryAsync(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal internal_activity_status As String, ByVal internal_activity_type As String, ByVal rows() As Integer, ByVal from_activity As String, ByVal to_activity As String)
            Me.fensavo_get_internal_activity_follow_up_checklist_summaryAsync(company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, internal_activity_status, internal_activity_type, rows, from_activity, to_activity, Nothing)
        End Sub
        
        ''' <summary>
        ''' The result arrives through the checklist summary Completed event and not as a return
        ''' value. Code that needs the DataSet immediately should use the blocking or Begin/End
        ''' variants.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_follow_up_checklist_summaryAsync(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal internal_activity_status As String, ByVal internal_activity_type As String, ByVal rows() As Integer, ByVal from_activity As String, ByVal to_activity As String, ByVal userState As Object)
            ' The delegate is created lazily on first use and kept for the life of the proxy
            ' instance.
            If (Me.fensavo_get_internal_activity_follow_up_checklist_summaryOperationCompleted Is Nothing) Then
                Me.fensavo_get_internal_activity_follow_up_checklist_summaryOperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_follow_up_checklist_summaryOperationCompleted
            End If
            ' The callback passed here is the cached delegate, never the caller's handler
            ' directly, so the raise in the private handler is the only route to subscribers.
            Me.InvokeAsync("fensavo_get_internal_activity_follow_up_checklist_summary", New Object() {company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, internal_activity_status, internal_activity_type, rows, from_activity, to_activity}, Me.fensavo_get_internal_activity_follow_up_checklist_summaryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The cast of arg relies on the base protocol always passing an InvokeCompletedEventArgs
        ''' for calls started through InvokeAsync.
        ''' </summary>
        Private Sub Onfensavo_get_internal_activity_follow_up_checklist_summaryOperationCompleted(ByVal arg As Object)
            ' Skips all work when nobody is subscribed, so the completed result is never inspected
            ' in that case.
            If (Not (Me.fensavo_get_internal_activity_follow_up_checklist_summaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed as the whole array, and the typed args type reads the return
                ' value out of it.
                RaiseEvent fensavo_get_internal_activity_follow_up_checklist_summaryCompleted(Me, New fensavo_get_internal_activity_follow_up_checklist_summaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction for the action id query is split into two literals. The mid-word break is
        ''' only line continuation and must not gain spaces or characters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_checklist_acti"& _ 
            "on_id", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activity_checklist_action_id(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal internal_activity_status As String, ByVal internal_activity_type As String, ByVal rows() As Integer, ByVal from_activity As String, ByVal to_activity As String) As System.Data.DataSet
            ' Takes the same 19 positional arguments as the summary queries. For example, to_part
            ' at index 13 and internal_activity_status at index 14 must stay in that order, or the
            ' server receives the status string as the part bound.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_checklist_action_id", New Object() {company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, internal_activity_status, internal_activity_type, rows, from_activity, to_activity})
            ' Casts the first response element to DataSet. A null element yields Nothing instead
            ' of an exception.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin variant of the action id query. The callback and asyncState are handed straight to
        ''' BeginInvoke and are not part of the SOAP message.
        ''' </summary>
        Public Function Beginfensavo_get_internal_activity_checklist_action_id(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal internal_activity_status As String, ByVal internal_activity_type As String, ByVal rows() As Integer, ByVal from_activity As String, ByVal to_activity As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_internal_activity_checklist_action_id", New Object() {company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, internal_activity_status, internal_activity_type, rows, from_activity, to_activity}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any fault from the call and returns the DataSet from index 0 of the response.
        ''' </summary>
        Public Function Endfensavo_get_internal_activity_checklist_action_id(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a userState of Nothing, which the completed event args report back as
        ''' UserState.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_checklist_action_idAsync(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal internal_activity_status As String, ByVal internal_activity_type As String, ByVal rows() As Integer, ByVal from_activity As String, ByVal to_activity As String)
            Me.fensavo_get_internal_activity_checklist_action_idAsync(company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, internal_activity_status, internal_activity_type, rows, from_activity, to_activity, Nothing)
        End Sub
        
        ''' <summary>
        ''' Subscribe to the action id Completed event before calling. Otherwise the private handler
        ''' finds no subscriber and the result is discarded.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_checklist_action_idAsync(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal internal_activity_status As String, ByVal internal_activity_type As String, ByVal rows() As Integer, ByVal from_activity As String, ByVal to_activity As String, ByVal userState As Object)
            ' Caching the delegate means the handler below is bound to this instance. Completions
            ' of calls started on one proxy never raise events on another.
            If (Me.fensavo_get_internal_activity_checklist_action_idOperationCompleted Is Nothing) Then
                Me.fensavo_get_internal_activity_checklist_action_idOperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_checklist_action_idOperationCompleted
            End If
            ' Each call builds a fresh argument array, so changing the caller's variables after
            ' this line does not alter the request already queued.
            Me.InvokeAsync("fensavo_get_internal_activity_checklist_action_id", New Object() {company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, internal_activity_status, internal_activity_type, rows, from_activity, to_activity}, Me.fensavo_get_internal_activity_checklist_action_idOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the untyped completion argument into the action id event args and raises the
        ''' event with this proxy as sender.
        ''' </summary>
        Private Sub Onfensavo_get_internal_activity_checklist_action_idOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_internal_activity_checklist_action_idCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded as given, so a cancelled call still raises the
                ' event, with Cancelled set.
                RaiseEvent fensavo_get_internal_activity_checklist_action_idCompleted(Me, New fensavo_get_internal_activity_checklist_action_idCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no record_no, unlike update, delete and load. Its Integer result has the same type
        ''' as the record_no those operations accept.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_new_report_layout", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_new_report_layout(ByVal company_id As String, ByVal company_key As String, ByVal data_source As String, ByVal name As String, ByVal grid_layout As String, ByVal chart_layout As String) As Integer
            ' Sends six strings in the order company_id, company_key, data_source, name,
            ' grid_layout, chart_layout. The layout strings go as ordinary XML text, so their
            ' markup characters are escaped by the serializer, not by the caller.
            Dim results() As Object = Me.Invoke("fensavo_save_new_report_layout", New Object() {company_id, company_key, data_source, name, grid_layout, chart_layout})
            ' CType unboxes the deserialized Integer. Under these conversion rules a Nothing
            ' element would become 0 rather than throw.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Begin variant of the save call. It returns before the server has stored anything, so the
        ''' Integer result is only available from the matching End call.
        ''' </summary>
        Public Function Beginfensavo_save_new_report_layout(ByVal company_id As String, ByVal company_key As String, ByVal data_source As String, ByVal name As String, ByVal grid_layout As String, ByVal chart_layout As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_save_new_report_layout", New Object() {company_id, company_key, data_source, name, grid_layout, chart_layout}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits if the save is still running, then returns the Integer from index 0 of the
        ''' response, or rethrows the fault.
        ''' </summary>
        Public Function Endfensavo_save_new_report_layout(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with a userState of Nothing. Two overlapping saves through this overload on one
        ''' proxy share the same state key.
        ''' </summary>
        Public Overloads Sub fensavo_save_new_report_layoutAsync(ByVal company_id As String, ByVal company_key As String, ByVal data_source As String, ByVal name As String, ByVal grid_layout As String, ByVal chart_layout As String)
            Me.fensavo_save_new_report_layoutAsync(company_id, company_key, data_source, name, grid_layout, chart_layout, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based save, with the Integer result reported through the save Completed event args
        ''' instead of a return value.
        ''' </summary>
        Public Overloads Sub fensavo_save_new_report_layoutAsync(ByVal company_id As String, ByVal company_key As String, ByVal data_source As String, ByVal name As String, ByVal grid_layout As String, ByVal chart_layout As String, ByVal userState As Object)
            ' Creates the save completion delegate only on the first event-based save.
            If (Me.fensavo_save_new_report_layoutOperationCompleted Is Nothing) Then
                Me.fensavo_save_new_report_layoutOperationCompleted = AddressOf Me.Onfensavo_save_new_report_layoutOperationCompleted
            End If
            ' The six-element array mirrors the blocking save exactly. Adding a parameter means
            ' changing all three call sites that build this array.
            Me.InvokeAsync("fensavo_save_new_report_layout", New Object() {company_id, company_key, data_source, name, grid_layout, chart_layout}, Me.fensavo_save_new_report_layoutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the save Completed event on the context captured at the start of the call,
        ''' passing the error and cancellation flag unchanged.
        ''' </summary>
        Private Sub Onfensavo_save_new_report_layoutOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, an error from the save goes unreported on this path.
            If (Not (Me.fensavo_save_new_report_layoutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_save_new_report_layoutCompleted(Me, New fensavo_save_new_report_layoutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes record_no as an Integer in third position, between company_key and data_source,
        ''' followed by the same four layout fields as the save operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_report_layout", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_report_layout(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal data_source As String, ByVal name As String, ByVal grid_layout As String, ByVal chart_layout As String) As Boolean
            ' record_no is boxed into the object array and serialized as an integer element. For
            ' example, 12 goes as 12 in the third parameter slot.
            Dim results() As Object = Me.Invoke("fensavo_update_report_layout", New Object() {company_id, company_key, record_no, data_source, name, grid_layout, chart_layout})
            ' Converts the first element to Boolean. A Nothing element would become False, the
            ' same as a server-returned False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin variant of the update. The seven-element array must match the blocking update in
        ''' order and count.
        ''' </summary>
        Public Function Beginfensavo_update_report_layout(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal data_source As String, ByVal name As String, ByVal grid_layout As String, ByVal chart_layout As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_report_layout", New Object() {company_id, company_key, record_no, data_source, name, grid_layout, chart_layout}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean from index 0 of the response once the call completes, waiting if
        ''' needed, or rethrows the call's fault.
        ''' </summary>
        Public Function Endfensavo_update_report_layout(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with a userState of Nothing. Use the overload below when several updates may be
        ''' pending at once.
        ''' </summary>
        Public Overloads Sub fensavo_update_report_layoutAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal data_source As String, ByVal name As String, ByVal grid_layout As String, ByVal chart_layout As String)
            Me.fensavo_update_report_layoutAsync(company_id, company_key, record_no, data_source, name, grid_layout, chart_layout, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based update. The Boolean result is delivered through the update Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_update_report_layoutAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal data_source As String, ByVal name As String, ByVal grid_layout As String, ByVal chart_layout As String, ByVal userState As Object)
            ' Creates the update delegate once per proxy instance, on the first event-based
            ' update.
            If (Me.fensavo_update_report_layoutOperationCompleted Is Nothing) Then
                Me.fensavo_update_report_layoutOperationCompleted = AddressOf Me.Onfensavo_update_report_layoutOperationCompleted
            End If
            ' The userState given here returns as UserState on the update event args. It is also
            ' the key for cancelling this call through the inherited CancelAsync.
            Me.InvokeAsync("fensavo_update_report_layout", New Object() {company_id, company_key, record_no, data_source, name, grid_layout, chart_layout}, Me.fensavo_update_report_layoutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the base completion data in the update event args and raises the update Completed
        ''' event.
        ''' </summary>
        Private Sub Onfensavo_update_report_layoutOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the update's Boolean result and any error are discarded.
            If (Not (Me.fensavo_update_report_layoutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_report_layoutCompleted(Me, New fensavo_update_report_layoutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Identifies the layout to delete only by company_id, company_key and record_no. No data
        ''' source or name is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_delete_report_layout", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_report_layout(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
            ' Sends a three-element array. record_no must stay at index 2 to match the attributed
            ' parameter order.
            Dim results() As Object = Me.Invoke("fensavo_delete_report_layout", New Object() {company_id, company_key, record_no})
            ' A Nothing element converts to False, indistinguishable from a False sent by the
            ' server.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin variant of the delete, with the same three positional arguments as the blocking
        ''' call.
        ''' </summary>
        Public Function Beginfensavo_delete_report_layout(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_delete_report_layout", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the delete's Boolean once finished, waiting if needed. Faults are rethrown here.
        ''' </summary>
        Public Function Endfensavo_delete_report_layout(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with a userState of Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_delete_report_layoutAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            Me.fensavo_delete_report_layoutAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based delete, with the result delivered through the delete Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_delete_report_layoutAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' Builds the delete completion delegate once per proxy instance.
            If (Me.fensavo_delete_report_layoutOperationCompleted Is Nothing) Then
                Me.fensavo_delete_report_layoutOperationCompleted = AddressOf Me.Onfensavo_delete_report_layoutOperationCompleted
            End If
            ' Distinct userState values are needed to keep several deletes pending on one proxy.
            ' For example, the record numbers 5 and 6 themselves can serve as userState for two
            ' overlapping deletes.
            Me.InvokeAsync("fensavo_delete_report_layout", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_report_layoutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the delete Completed event with the Boolean result array, error, cancellation
        ''' flag and userState.
        ''' </summary>
        Private Sub Onfensavo_delete_report_layoutOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the delete's outcome is not reported on this path.
            If (Not (Me.fensavo_delete_report_layoutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_delete_report_layoutCompleted(Me, New fensavo_delete_report_layoutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches one stored layout by record_no and returns it as a DataSet, using the same
        ''' three-argument request shape as the delete.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_load_report_layout", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_load_report_layout(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
            ' Argument order mirrors the delete. Swapping the name string between the two would
            ' compile and silently run the other operation.
            Dim results() As Object = Me.Invoke("fensavo_load_report_layout", New Object() {company_id, company_key, record_no})
            ' Returns Nothing if the response held no DataSet, so check it before reading Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin variant of the load. The layout arrives only through the matching End call.
        ''' </summary>
        Public Function Beginfensavo_load_report_layout(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_load_report_layout", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the load to finish if it is still running, then returns index 0 of the
        ''' response as a DataSet, or rethrows.
        ''' </summary>
        Public Function Endfensavo_load_report_layout(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a userState of Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_load_report_layoutAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            Me.fensavo_load_report_layoutAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based load, with the DataSet delivered through the load Completed event args.
        ''' </summary>
        Public Overloads Sub fensavo_load_report_layoutAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' Creates the load completion delegate on first use and reuses it for later loads.
            If (Me.fensavo_load_report_layoutOperationCompleted Is Nothing) Then
                Me.fensavo_load_report_layoutOperationCompleted = AddressOf Me.Onfensavo_load_report_layoutOperationCompleted
            End If
            ' The object passed as userState is returned as UserState on the load event args, so a
            ' handler can match each DataSet to the record it asked for.
            Me.InvokeAsync("fensavo_load_report_layout", New Object() {company_id, company_key, record_no}, Me.fensavo_load_report_layoutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds the load event args from the base completion data and raises the load Completed
        ''' event.
        ''' </summary>
        Private Sub Onfensavo_load_report_layoutOperationCompleted(ByVal arg As Object)
            ' Results of the load are dropped when the event has no subscriber.
            If (Not (Me.fensavo_load_report_layoutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_load_report_layoutCompleted(Me, New fensavo_load_report_layoutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Selects layouts by data_source instead of by record_no and returns them together in one
        ''' DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_load_all_report_layout", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_load_all_report_layout(ByVal company_id As String, ByVal company_key As String, ByVal data_source As String) As System.Data.DataSet
            ' Sends three strings, with data_source at index 2 where the single-record operations
            ' send record_no.
            Dim results() As Object = Me.Invoke("fensavo_load_all_report_layout", New Object() {company_id, company_key, data_source})
            ' The DataSet comes from index 0 of the response. A null value becomes Nothing rather
            ' than an exception.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin variant of the load-by-data-source call, with the same three-element argument
        ''' array as the blocking call.
        ''' </summary>
        Public Function Beginfensavo_load_all_report_layout(ByVal company_id As String, ByVal company_key As String, ByVal data_source As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_load_all_report_layout", New Object() {company_id, company_key, data_source}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits if needed, then returns the DataSet or rethrows any fault from the call.
        ''' </summary>
        Public Function Endfensavo_load_all_report_layout(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a userState of Nothing, so overlapping calls through this overload on one
        ''' proxy share one state key.
        ''' </summary>
        Public Overloads Sub fensavo_load_all_report_layoutAsync(ByVal company_id As String, ByVal company_key As String, ByVal data_source As String)
            Me.fensavo_load_all_report_layoutAsync(company_id, company_key, data_source, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based variant of the load-by-data-source call. Its completion is routed through
        ''' the cached delegate set up below.
        ''' </summary>
        Public Overloads Sub fensavo_load_all_report_layoutAsync(ByVal company_id As String, ByVal company_key As String, ByVal data_source As String, ByVal userState As Object)
            ' As for the other operations, the delegate is created once and cached on the
            ' instance.
            If (Me.fensavo_load_all_report_layoutOperationCompleted Is Nothing) Then
                Me.fensavo_load_all_report_layoutOperationCompleted = AddressOf Me.Onfensavo_load_all_report_layoutOperationCompleted
            End If
            ' The array passed here must match the blocking call's argument order. The completion
            ' is delivered through the cached delegate with the caller's userState.
            Me.InvokeAsync("fensavo_load_all_report_layout", New Object() {company_id, company_key, data_source}, Me.fensavo_load_all_report_layoutOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
