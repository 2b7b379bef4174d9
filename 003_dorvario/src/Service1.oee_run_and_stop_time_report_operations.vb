' Calls remote OEE run-time and stop-time report operations over SOAP and returns each report as a
' DataSet. Most operations come in three forms: a blocking call, a Begin/End pair and an
' event-based Async form, and each form sends the same ordered argument array to the
' SoapHttpClientProtocol base class under the operation's name. The base class looks up
' serialization metadata by that name on the blocking function that carries
' SoapDocumentMethodAttribute, so the name string and the argument order in every form must match
' that function's signature. Each Async form creates one completion delegate per operation on
' first use and stores it for reuse. A private handler then turns the base class's
' InvokeCompletedEventArgs into the matching typed Completed event. Option Strict Off permits
' implicit narrowing and late binding throughout the file.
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
        ''' Event-based entry point for the 15_2_15 stop-time report. It returns at once, and the
        ''' result arrives later through the matching Completed event. The fourteen arguments must
        ''' keep the order the remote operation declares, because swapping two String filters would
        ''' still compile but would send each value under the wrong element. userState is returned
        ''' unchanged in the event args, so overlapping requests can be told apart, and the base
        ''' class's CancelAsync uses it to pick the call to cancel.
        ''' </summary>
        Public Overloads Sub fensavo_report_oee_1_stop_time_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal userState As Object)
            ' The completion delegate is built only on the first async call on this proxy instance
            ' and stored in the field, so later calls reuse it instead of allocating a new one.
            If (Me.fensavo_report_oee_1_stop_time_15_2_15OperationCompleted Is Nothing) Then
                Me.fensavo_report_oee_1_stop_time_15_2_15OperationCompleted = AddressOf Me.Onfensavo_report_oee_1_stop_time_15_2_15OperationCompleted
            End If
            ' InvokeAsync creates its async operation through AsyncOperationManager, so the
            ' completion callback is posted to the synchronization context current at this call.
            ' For example, in a Windows Forms app this is the UI thread, not a worker thread.
            Me.InvokeAsync("fensavo_report_oee_1_stop_time_15_2_15", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, Me.fensavo_report_oee_1_stop_time_15_2_15OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback that the base class posts when the request finishes, fails or is cancelled. arg
        ''' holds the InvokeCompletedEventArgs the base class built for this call.
        ''' </summary>
        Private Sub Onfensavo_report_oee_1_stop_time_15_2_15OperationCompleted(ByVal arg As Object)
            ' Tests the hidden backing field of the Completed event. With no subscriber, the reply
            ' is dropped and no typed args object is allocated, so a failed request also goes
            ' unnoticed, because its exception travels only inside the args.
            If (Not (Me.fensavo_report_oee_1_stop_time_15_2_15CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are handed on as received, so a failed or cancelled request
                ' still raises the event, and the handler has to inspect them before relying on
                ' the result.
                RaiseEvent fensavo_report_oee_1_stop_time_15_2_15Completed(Me, New fensavo_report_oee_1_stop_time_15_2_15CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute makes this a document/literal wrapped call. The parameters below become
        ''' child elements of one wrapper element in the request namespace, and the action string is
        ''' sent as the SOAPAction header. The Begin and Async forms of this operation depend on
        ''' this attribute as well, because the base class finds it through the name passed to
        ''' Invoke.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_oee_2_stop_time_15_2_150", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_oee_2_stop_time_15_2_150(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String) As System.Data.DataSet
            ' Invoke blocks the calling thread until the HTTP response arrives or the proxy's
            ' Timeout elapses. A SOAP fault is thrown from here as a SoapException, and a
            ' transport failure as a WebException.
            Dim results() As Object = Me.Invoke("fensavo_report_oee_2_stop_time_15_2_150", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date})
            ' Invoke returns the return value at index 0, followed by any ByRef values. This
            ' operation has none, so the array holds one element. A null result element gives
            ' Nothing, and any non-DataSet value raises InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin half of the IAsyncResult pattern for the 15_2_150 stop-time report. It starts the
        ''' request and returns at once. callback may be Nothing. When it is given, it runs on a
        ''' worker thread rather than the caller's context, and asyncState comes back as the
        ''' result's AsyncState.
        ''' </summary>
        Public Function Beginfensavo_report_oee_2_stop_time_15_2_150(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_oee_2_stop_time_15_2_150", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from the matching Begin call on this same proxy. It blocks
        ''' if the request is still running and rethrows any fault or transport error here, not in
        ''' the Begin call.
        ''' </summary>
        Public Function Endfensavo_report_oee_2_stop_time_15_2_150(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorter overload that passes Nothing as userState. Without a token, a Completed handler
        ''' cannot tell overlapping calls apart, and CancelAsync has nothing to target. Use the
        ''' longer overload when more than one request may be outstanding.
        ''' </summary>
        Public Overloads Sub fensavo_report_oee_2_stop_time_15_2_150Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String)
            Me.fensavo_report_oee_2_stop_time_15_2_150Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same flow as the other Async forms. The delegate field and the Completed event are per
        ''' operation, so handlers on another report's event never see this reply.
        ''' </summary>
        Public Overloads Sub fensavo_report_oee_2_stop_time_15_2_150Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal userState As Object)
            If (Me.fensavo_report_oee_2_stop_time_15_2_150OperationCompleted Is Nothing) Then
                Me.fensavo_report_oee_2_stop_time_15_2_150OperationCompleted = AddressOf Me.Onfensavo_report_oee_2_stop_time_15_2_150OperationCompleted
            End If
            ' The fourteen-element array runs from company_id at index 0 to stop_date at index 13.
            ' Its order must match the parameter list of the blocking function, whose metadata
            ' InvokeAsync reuses by name.
            Me.InvokeAsync("fensavo_report_oee_2_stop_time_15_2_150", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, Me.fensavo_report_oee_2_stop_time_15_2_150OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_oee_2_stop_time_15_2_150OperationCompleted(ByVal arg As Object)
            ' If no handler is attached when the reply arrives, nothing is raised. Attaching a
            ' handler after the call has started but before it completes is enough, because the
            ' check happens only here.
            If (Not (Me.fensavo_report_oee_2_stop_time_15_2_150CompletedEvent) Is Nothing) Then
                ' The cast does not fail for calls started through the Async overload above, since
                ' the base class passes its own completion args object as arg.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_report_oee_2_stop_time_15_2_150Completed(Me, New fensavo_report_oee_2_stop_time_15_2_150CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same filters as the 15_2_150 stop-time report, plus grouping_criteria. The values it
        ''' accepts are decided by the remote service, and this proxy passes the text through
        ''' unchanged. With wrapped literal serialization, element names come from these parameter
        ''' names, so renaming one changes the request on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_oee_2_stop_time_16_1_116", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_oee_2_stop_time_16_1_116(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal grouping_criteria As String) As System.Data.DataSet
            ' Worked example: the array has 15 slots, with company_id at 0, the ten range bounds
            ' at 2 to 11, start_date at 12, stop_date at 13 and grouping_criteria at 14. The
            ' serializer writes them in that order.
            Dim results() As Object = Me.Invoke("fensavo_report_oee_2_stop_time_16_1_116", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, grouping_criteria})
            ' Only the return value comes back, so index 0 is the whole result. The DataSet's
            ' table layout is set by the service, not checked here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form with grouping_criteria before callback and asyncState. Those two trailing
        ''' arguments are not sent to the service and stay local to the IAsyncResult.
        ''' </summary>
        Public Function Beginfensavo_report_oee_2_stop_time_16_1_116(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal grouping_criteria As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_oee_2_stop_time_16_1_116", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, grouping_criteria}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Calling End twice with the same IAsyncResult, or with one from a different operation, is
        ''' not supported by the base class's async pattern. Pair each Begin with exactly one End.
        ''' </summary>
        Public Function Endfensavo_report_oee_2_stop_time_16_1_116(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing, keeping grouping_criteria in the
        ''' fifteenth position.
        ''' </summary>
        Public Overloads Sub fensavo_report_oee_2_stop_time_16_1_116Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal grouping_criteria As String)
            Me.fensavo_report_oee_2_stop_time_16_1_116Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, grouping_criteria, Nothing)
        End Sub
        
        ''' <summary>
        ''' The full Async form for the grouping variant. userState should differ for each call in
        ''' flight on this proxy, so that the Completed handler and CancelAsync can identify it.
        ''' </summary>
        Public Overloads Sub fensavo_report_oee_2_stop_time_16_1_116Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal grouping_criteria As String, ByVal userState As Object)
            ' The check is not synchronized. Two threads starting the first call at the same
            ' moment may both assign the field, but they store equivalent delegates, so either one
            ' works.
            If (Me.fensavo_report_oee_2_stop_time_16_1_116OperationCompleted Is Nothing) Then
                Me.fensavo_report_oee_2_stop_time_16_1_116OperationCompleted = AddressOf Me.Onfensavo_report_oee_2_stop_time_16_1_116OperationCompleted
            End If
            ' The same fifteen-element array as the blocking call, handed to InvokeAsync together
            ' with the shared completion delegate.
            Me.InvokeAsync("fensavo_report_oee_2_stop_time_16_1_116", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, grouping_criteria}, Me.fensavo_report_oee_2_stop_time_16_1_116OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_oee_2_stop_time_16_1_116OperationCompleted(ByVal arg As Object)
            ' The reply of the grouping variant is raised only on its own Completed event,
            ' separate from the 15_2_150 event, even though both return a DataSet.
            If (Not (Me.fensavo_report_oee_2_stop_time_16_1_116CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args object wraps Results, which holds the returned DataSet at index 0
                ' when the call succeeded.
                RaiseEvent fensavo_report_oee_2_stop_time_16_1_116Completed(Me, New fensavo_report_oee_2_stop_time_16_1_116CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds a Boolean after grouping_criteria, making sixteen request arguments. The parameter
        ''' order and names here define the request elements for the Begin and Async forms below as
        ''' well.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_oee_2_stop_time_16_1_118", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_oee_2_stop_time_16_1_118(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal grouping_criteria As String, ByVal bolDisable_group_on_shift As Boolean) As System.Data.DataSet
            ' bolDisable_group_on_shift is boxed into the Object array and written as an XML
            ' boolean, so the service receives true or false rather than VB's True/False text. The
            ' array holds 16 elements, with the flag at index 15.
            Dim results() As Object = Me.Invoke("fensavo_report_oee_2_stop_time_16_1_118", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, grouping_criteria, bolDisable_group_on_shift})
            ' A fault from the service surfaces as an exception from Invoke above, so this line
            ' runs only after a successful response.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The Boolean sits just before callback and asyncState. Passing arguments positionally
        ''' requires the flag to come sixteenth.
        ''' </summary>
        Public Function Beginfensavo_report_oee_2_stop_time_16_1_118(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal grouping_criteria As String, ByVal bolDisable_group_on_shift As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_oee_2_stop_time_16_1_118", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, grouping_criteria, bolDisable_group_on_shift}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the same DataSet shape as the blocking call. Any error raised while the request
        ''' was in flight is thrown from this End call.
        ''' </summary>
        Public Function Endfensavo_report_oee_2_stop_time_16_1_118(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing. The Boolean is passed by value, so the caller's
        ''' variable is not tied to the request.
        ''' </summary>
        Public Overloads Sub fensavo_report_oee_2_stop_time_16_1_118Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal grouping_criteria As String, ByVal bolDisable_group_on_shift As Boolean)
            Me.fensavo_report_oee_2_stop_time_16_1_118Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, grouping_criteria, bolDisable_group_on_shift, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full Async form for the flag variant. The request and completion path are identical to
        ''' the other operations; only the payload differs.
        ''' </summary>
        Public Overloads Sub fensavo_report_oee_2_stop_time_16_1_118Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal grouping_criteria As String, ByVal bolDisable_group_on_shift As Boolean, ByVal userState As Object)
            ' The delegate is created once per proxy instance for this operation and reused by
            ' every later call.
            If (Me.fensavo_report_oee_2_stop_time_16_1_118OperationCompleted Is Nothing) Then
                Me.fensavo_report_oee_2_stop_time_16_1_118OperationCompleted = AddressOf Me.Onfensavo_report_oee_2_stop_time_16_1_118OperationCompleted
            End If
            ' The sixteen-element array must stay identical to the one in the blocking call;
            ' adding a parameter means editing all four places that build it.
            Me.InvokeAsync("fensavo_report_oee_2_stop_time_16_1_118", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, grouping_criteria, bolDisable_group_on_shift}, Me.fensavo_report_oee_2_stop_time_16_1_118OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_oee_2_stop_time_16_1_118OperationCompleted(ByVal arg As Object)
            ' Skips building the typed args when the Completed event has no subscriber.
            If (Not (Me.fensavo_report_oee_2_stop_time_16_1_118CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is true only when the call was cancelled through CancelAsync with this
                ' call's userState.
                RaiseEvent fensavo_report_oee_2_stop_time_16_1_118Completed(Me, New fensavo_report_oee_2_stop_time_16_1_118CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the range-based reports, this one takes a single department and places the date
        ''' pair before the shift pair. Dates and shifts are plain Strings, sent exactly as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_oee_1_run_time", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_oee_1_run_time(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String) As System.Data.DataSet
            ' Array order: company_id 0, company_key 1, department 2, from_date 3, to_date 4,
            ' from_shift 5, to_shift 6. Swapping the date and shift positions would still compile,
            ' because all of them are Strings.
            Dim results() As Object = Me.Invoke("fensavo_report_oee_1_run_time", New Object() {company_id, company_key, department, from_date, to_date, from_shift, to_shift})
            ' A single return value, so results holds one element, and the cast yields Nothing if
            ' the service returns an empty result element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Seven request arguments, then callback and asyncState, mirroring the blocking call's
        ''' order.
        ''' </summary>
        Public Function Beginfensavo_report_oee_1_run_time(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_oee_1_run_time", New Object() {company_id, company_key, department, from_date, to_date, from_shift, to_shift}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the request begun by the matching Begin call and rethrows its error here, if
        ''' any.
        ''' </summary>
        Public Function Endfensavo_report_oee_1_run_time(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState, keeping the date-before-shift order of the blocking
        ''' call.
        ''' </summary>
        Public Overloads Sub fensavo_report_oee_1_run_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String)
            Me.fensavo_report_oee_1_run_timeAsync(company_id, company_key, department, from_date, to_date, from_shift, to_shift, Nothing)
        End Sub
        
        ''' <summary>
        ''' Every Async form reuses the same delegate field for this operation, so the handler below
        ''' runs for each request started through either overload.
        ''' </summary>
        Public Overloads Sub fensavo_report_oee_1_run_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal userState As Object)
            If (Me.fensavo_report_oee_1_run_timeOperationCompleted Is Nothing) Then
                Me.fensavo_report_oee_1_run_timeOperationCompleted = AddressOf Me.Onfensavo_report_oee_1_run_timeOperationCompleted
            End If
            ' The array must match the seven-parameter blocking signature, or the base class
            ' cannot serialize it against that method's metadata.
            Me.InvokeAsync("fensavo_report_oee_1_run_time", New Object() {company_id, company_key, department, from_date, to_date, from_shift, to_shift}, Me.fensavo_report_oee_1_run_timeOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_oee_1_run_timeOperationCompleted(ByVal arg As Object)
            ' No subscriber means the reply, including any error, is dropped without notice.
            If (Not (Me.fensavo_report_oee_1_run_timeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is handed back so that the handler can match this reply to the call
                ' that started it.
                RaiseEvent fensavo_report_oee_1_run_timeCompleted(Me, New fensavo_report_oee_1_run_timeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' start_date and stop_date are Date values here, not text. The serializer writes them as
        ''' XML dateTime, so their wire format is fixed by the serializer rather than by how a
        ''' caller formats a string, as it is with the String-dated operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_oee_1_run_time_2_6_I", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_oee_1_run_time_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
            ' Boxing the two Date values into the Object array preserves their type, so they are
            ' still serialized as dateTime rather than as strings.
            Dim results() As Object = Me.Invoke("fensavo_report_oee_1_run_time_2_6_I", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date})
            ' Result handling is the same as in the other blocking calls: index 0 cast to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The Begin form takes the same Date parameters. A Nothing Date cannot exist, since Date
        ''' is a value type, and its default value is sent as-is.
        ''' </summary>
        Public Function Beginfensavo_report_oee_1_run_time_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_oee_1_run_time_2_6_I", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet, or rethrows the request's fault or transport error.
        ''' </summary>
        Public Function Endfensavo_report_oee_1_run_time_2_6_I(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Short overload that passes Nothing as userState, with the Date types unchanged.
        ''' </summary>
        Public Overloads Sub fensavo_report_oee_1_run_time_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date)
            Me.fensavo_report_oee_1_run_time_2_6_IAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full Async form for the Date-typed run-time report. The completion path is identical to
        ''' the String-typed operations.
        ''' </summary>
        Public Overloads Sub fensavo_report_oee_1_run_time_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            If (Me.fensavo_report_oee_1_run_time_2_6_IOperationCompleted Is Nothing) Then
                Me.fensavo_report_oee_1_run_time_2_6_IOperationCompleted = AddressOf Me.Onfensavo_report_oee_1_run_time_2_6_IOperationCompleted
            End If
            ' The fourteen-element array mixes twelve Strings with two boxed Dates at indexes 12
            ' and 13.
            Me.InvokeAsync("fensavo_report_oee_1_run_time_2_6_I", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, Me.fensavo_report_oee_1_run_time_2_6_IOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_oee_1_run_time_2_6_IOperationCompleted(ByVal arg As Object)
            ' Raises this operation's own Completed event only when a handler is attached.
            If (Not (Me.fensavo_report_oee_1_run_time_2_6_ICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_report_oee_1_run_time_2_6_ICompleted(Me, New fensavo_report_oee_1_run_time_2_6_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Inserts username between company_key and department_from, so every later argument moves
        ''' one slot along. There are 15 elements, with start_date at 13 and stop_date at 14, both
        ''' Date-typed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_oee_run_time_3_0_B", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_oee_run_time_3_0_B(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
            ' A caller that drops username or places it elsewhere in this array would shift every
            ' filter into the neighbouring element.
            Dim results() As Object = Me.Invoke("fensavo_report_oee_run_time_3_0_B", New Object() {company_id, company_key, username, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date})
            ' Index 0 is the only result value, cast to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Fifteen request arguments in the same order as the blocking call, followed by the local
        ''' callback and asyncState.
        ''' </summary>
        Public Function Beginfensavo_report_oee_run_time_3_0_B(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_oee_run_time_3_0_B", New Object() {company_id, company_key, username, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the request started by the matching Begin call. Errors are rethrown here.
        ''' </summary>
        Public Function Endfensavo_report_oee_run_time_3_0_B(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing. Use the other overload to tell overlapping calls apart.
        ''' </summary>
        Public Overloads Sub fensavo_report_oee_run_time_3_0_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date)
            Me.fensavo_report_oee_run_time_3_0_BAsync(company_id, company_key, username, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full Async form. username travels in the same slot as in the blocking and Begin forms.
        ''' </summary>
        Public Overloads Sub fensavo_report_oee_run_time_3_0_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            If (Me.fensavo_report_oee_run_time_3_0_BOperationCompleted Is Nothing) Then
                Me.fensavo_report_oee_run_time_3_0_BOperationCompleted = AddressOf Me.Onfensavo_report_oee_run_time_3_0_BOperationCompleted
            End If
            ' InvokeAsync gets the fifteen-element array plus the operation's shared completion
            ' delegate.
            Me.InvokeAsync("fensavo_report_oee_run_time_3_0_B", New Object() {company_id, company_key, username, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, Me.fensavo_report_oee_run_time_3_0_BOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_oee_run_time_3_0_BOperationCompleted(ByVal arg As Object)
            ' Nothing is raised unless a handler has been attached by the time the reply arrives.
            If (Not (Me.fensavo_report_oee_run_time_3_0_BCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args carry the result, error, cancellation flag and user state, all
                ' unchanged.
                RaiseEvent fensavo_report_oee_run_time_3_0_BCompleted(Me, New fensavo_report_oee_run_time_3_0_BCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same argument list as the 3_0_B run-time report, except that start_date and stop_date
        ''' are Strings. Their text is sent unchanged, so its format and culture are not checked or
        ''' converted on this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_oee_run_time_15_2_15", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_oee_run_time_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String) As System.Data.DataSet
            ' Fifteen String elements in total, with username at index 2 and the two date strings
            ' at 13 and 14.
            Dim results() As Object = Me.Invoke("fensavo_report_oee_run_time_15_2_15", New Object() {company_id, company_key, username, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date})
            ' Index 0 holds the returned DataSet. Any fault has already been thrown by Invoke.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form with fifteen String arguments, then callback and asyncState.
        ''' </summary>
        Public Function Beginfensavo_report_oee_run_time_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_oee_run_time_15_2_15", New Object() {company_id, company_key, username, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the matching Begin call, returning its DataSet or rethrowing its error.
        ''' </summary>
        Public Function Endfensavo_report_oee_run_time_15_2_15(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_report_oee_run_time_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String)
            Me.fensavo_report_oee_run_time_15_2_15Async(company_id, company_key, username, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full Async form for the String-dated run-time report. Results arrive through its own
        ''' Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_report_oee_run_time_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal userState As Object)
            If (Me.fensavo_report_oee_run_time_15_2_15OperationCompleted Is Nothing) Then
                Me.fensavo_report_oee_run_time_15_2_15OperationCompleted = AddressOf Me.Onfensavo_report_oee_run_time_15_2_15OperationCompleted
            End If
            ' The array order must stay the same as in the blocking function, which supplies the
            ' serialization metadata.
            Me.InvokeAsync("fensavo_report_oee_run_time_15_2_15", New Object() {company_id, company_key, username, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, Me.fensavo_report_oee_run_time_15_2_15OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_oee_run_time_15_2_15OperationCompleted(ByVal arg As Object)
            ' The reply is delivered only if a handler is subscribed at completion time.
            If (Not (Me.fensavo_report_oee_run_time_15_2_15CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args pass the base class's results and status through unchanged.
                RaiseEvent fensavo_report_oee_run_time_15_2_15Completed(Me, New fensavo_report_oee_run_time_15_2_15CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Run-time counterpart of the 15_2_150 stop-time report. Its argument list matches the
        ''' 15_2_15 run-time report, including username at index 2 and String dates, but it targets
        ''' a different remote operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_oee_2_run_time_15_2_150", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_oee_2_run_time_15_2_150(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String) As System.Data.DataSet
            ' Blocks until the response or the proxy Timeout, throwing SoapException on a fault
            ' and WebException on a transport failure.
            Dim results() As Object = Me.Invoke("fensavo_report_oee_2_run_time_15_2_150", New Object() {company_id, company_key, username, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date})
            ' Returns the single result value as a DataSet. A non-DataSet value would raise
            ' InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
