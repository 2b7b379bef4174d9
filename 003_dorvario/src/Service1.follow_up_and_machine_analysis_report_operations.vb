' Client calls for a group of report operations on a remote SOAP web service. Each operation comes
' as a blocking call, a Begin/End pair, and an event-based Async overload pair that ends in a
' Completed event. The blocking, Begin and Async calls put their arguments into an object array in
' declared order and pass it, with the operation name, to the SoapHttpClientProtocol base class.
' The base class serializes the request, posts it, and returns the response values as an object
' array whose first item is the result: a String for the follow-up reports and a DataSet for the
' machine-analysis reports. The event-based path keeps one callback field per operation, created
' on first use, and each Begin call must be ended by its own End method with the IAsyncResult it
' returned.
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
        ''' The attribute gives the SOAP action and the request and response namespaces. Invoke
        ''' finds this metadata by the method name string it is passed, so that string and the
        ''' method name must stay identical. With Literal use and Wrapped style, the parameters
        ''' become child elements of one element named after the operation, so renaming a parameter
        ''' renames its element on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_follow_up_prod_no_prod_scrap" & _ 
            "_run_2_4_B", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_follow_up_prod_no_prod_scrap_run_2_4_B(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal no_prod_time As Boolean, ByVal run_time As Boolean) As String
            ' Array order must match the declared parameter order, because the serializer writes
            ' each value under the element of the parameter in the same position. Eight arguments
            ' give an eight-element array and eight child elements. The two Date values are
            ' written as XML dateTime.
            Dim results() As Object = Me.Invoke("fensavo_report_follow_up_prod_no_prod_scrap_run_2_4_B", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date, no_prod_time, run_time})
            ' The results array holds the return value at index 0, followed by any ByRef values;
            ' with none declared, it has one element. A SOAP fault has already thrown from Invoke,
            ' so this line runs only for a successful response.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Sends the same request without blocking and returns at once. callback fires when the
        ''' response is in, possibly on another thread, and asyncState is handed back unchanged on
        ''' the returned IAsyncResult.
        ''' </summary>
        Public Function Beginfensavo_report_follow_up_prod_no_prod_scrap_run_2_4_B(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal no_prod_time As Boolean, ByVal run_time As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_follow_up_prod_no_prod_scrap_run_2_4_B", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date, no_prod_time, run_time}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Give this the IAsyncResult from the matching Begin call. EndInvoke waits for that call
        ''' to finish, then either returns the response values, read from index 0 as in the blocking
        ''' call, or rethrows the fault.
        ''' </summary>
        Public Function Endfensavo_report_follow_up_prod_no_prod_scrap_run_2_4_B(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as user state. The base class needs a distinct state object for
        ''' each call that is still running, so starting a second call this way before the first
        ''' ends is rejected.
        ''' </summary>
        Public Overloads Sub fensavo_report_follow_up_prod_no_prod_scrap_run_2_4_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal no_prod_time As Boolean, ByVal run_time As Boolean)
            Me.fensavo_report_follow_up_prod_no_prod_scrap_run_2_4_BAsync(company_id, company_key, choice, dep_machine, start_date, stop_date, no_prod_time, run_time, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns immediately, and the result arrives through the Completed event instead of a
        ''' return value. userState comes back unchanged in the event args to identify which call
        ''' finished, and it is also the key that CancelAsync takes.
        ''' </summary>
        Public Overloads Sub fensavo_report_follow_up_prod_no_prod_scrap_run_2_4_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal no_prod_time As Boolean, ByVal run_time As Boolean, ByVal userState As Object)
            ' The completion callback is created on the first call and kept in the field, so every
            ' later call reuses the same delegate.
            If (Me.fensavo_report_follow_up_prod_no_prod_scrap_run_2_4_BOperationCompleted Is Nothing) Then
                Me.fensavo_report_follow_up_prod_no_prod_scrap_run_2_4_BOperationCompleted = AddressOf Me.Onfensavo_report_follow_up_prod_no_prod_scrap_run_2_4_BOperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context, so the callback below,
            ' and with it the Completed event, runs on the starting thread in a UI application.
            Me.InvokeAsync("fensavo_report_follow_up_prod_no_prod_scrap_run_2_4_B", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date, no_prod_time, run_time}, Me.fensavo_report_follow_up_prod_no_prod_scrap_run_2_4_BOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Takes Object because SendOrPostCallback has a single Object parameter; the base class
        ''' passes its InvokeCompletedEventArgs through it.
        ''' </summary>
        Private Sub Onfensavo_report_follow_up_prod_no_prod_scrap_run_2_4_BOperationCompleted(ByVal arg As Object)
            ' Not binds looser than Is, so this tests that the event's backing field is not
            ' Nothing. With no handler attached, the result, including any error, is dropped
            ' without being raised.
            If (Not (Me.fensavo_report_follow_up_prod_no_prod_scrap_run_2_4_BCompletedEvent) Is Nothing) Then
                ' Direct CType, not TryCast: the base class passes InvokeCompletedEventArgs here,
                ' and any other object would throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the raw Results array, Error, Cancelled and UserState into this
                ' operation's own event args. A failed request shows up as Error on these args,
                ' not as an exception in the handler's caller.
                RaiseEvent fensavo_report_follow_up_prod_no_prod_scrap_run_2_4_BCompleted(Me, New fensavo_report_follow_up_prod_no_prod_scrap_run_2_4_BCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding pattern, but the bare choice/dep_machine pair is replaced by four from/to
        ''' ranges: department, category, zone and machine. In the wrapped request they become
        ''' consecutive elements in that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_follow_up_prod_no_prod_scrap" & _ 
            "_run_3_0_C", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_follow_up_prod_no_prod_scrap_run_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal no_prod_time As Boolean, ByVal run_time As Boolean) As String
            ' Fourteen arguments, so a fourteen-element array. All ten range bounds are strings,
            ' so swapping neighbours such as zone_to and machine_id_from still compiles, and only
            ' position decides which element gets which value.
            Dim results() As Object = Me.Invoke("fensavo_report_follow_up_prod_no_prod_scrap_run_3_0_C", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, no_prod_time, run_time})
            ' If results(0) is Nothing, CType returns Nothing rather than throwing, so callers
            ' should be ready for a Nothing report.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same request fields in the same order as the blocking call. callback and asyncState are
        ''' not sent; they only steer completion on the client.
        ''' </summary>
        Public Function Beginfensavo_report_follow_up_prod_no_prod_scrap_run_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal no_prod_time As Boolean, ByVal run_time As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_follow_up_prod_no_prod_scrap_run_3_0_C", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, no_prod_time, run_time}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the matching Begin call has finished if it has not yet, then returns the
        ''' string or rethrows the fault.
        ''' </summary>
        Public Function Endfensavo_report_follow_up_prod_no_prod_scrap_run_3_0_C(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Differs from the overload below only in passing Nothing for userState, so the
        ''' single-outstanding-call rule above applies here too.
        ''' </summary>
        Public Overloads Sub fensavo_report_follow_up_prod_no_prod_scrap_run_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal no_prod_time As Boolean, ByVal run_time As Boolean)
            Me.fensavo_report_follow_up_prod_no_prod_scrap_run_3_0_CAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, no_prod_time, run_time, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_report_follow_up_prod_no_prod_scrap_run_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal no_prod_time As Boolean, ByVal run_time As Boolean, ByVal userState As Object)
            ' Lazy, reused callback for this operation, as for the other operations.
            If (Me.fensavo_report_follow_up_prod_no_prod_scrap_run_3_0_COperationCompleted Is Nothing) Then
                Me.fensavo_report_follow_up_prod_no_prod_scrap_run_3_0_COperationCompleted = AddressOf Me.Onfensavo_report_follow_up_prod_no_prod_scrap_run_3_0_COperationCompleted
            End If
            ' The fourteen values go in the same order as in the blocking call. The completion
            ' goes to the callback stored just above, and userState travels with it.
            Me.InvokeAsync("fensavo_report_follow_up_prod_no_prod_scrap_run_3_0_C", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, no_prod_time, run_time}, Me.fensavo_report_follow_up_prod_no_prod_scrap_run_3_0_COperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the captured context once the response or a fault arrives.
        ''' </summary>
        Private Sub Onfensavo_report_follow_up_prod_no_prod_scrap_run_3_0_COperationCompleted(ByVal arg As Object)
            ' The result is raised only when a handler is subscribed; otherwise it is discarded.
            If (Not (Me.fensavo_report_follow_up_prod_no_prod_scrap_run_3_0_CCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results keeps the full response array, and reading the string is left to the
                ' event args type.
                RaiseEvent fensavo_report_follow_up_prod_no_prod_scrap_run_3_0_CCompleted(Me, New fensavo_report_follow_up_prod_no_prod_scrap_run_3_0_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the Date-typed operations, this one takes start_date and stop_date as String, so
        ''' they go on the wire exactly as passed. The caller picks the format, and the client does
        ''' no date conversion or validation. Shift bounds are added at the end.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_follow_up_prod_no_prod_scrap" & _ 
            "_run_15_2_15", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_follow_up_prod_no_prod_scrap_run_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal no_prod_time As Boolean, ByVal run_time As Boolean, ByVal shift_from As String, ByVal shift_to As String) As String
            ' Sixteen arguments. The shift pair comes last, after the two Boolean flags. In the
            ' machine-analysis calls below, the shift pair comes before the dates instead, so the
            ' two families are not interchangeable by position.
            Dim results() As Object = Me.Invoke("fensavo_report_follow_up_prod_no_prod_scrap_run_15_2_15", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, no_prod_time, run_time, shift_from, shift_to})
            ' Index 0 is the report string, as in the other follow-up calls.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' callback and asyncState follow the sixteen request fields and are not serialized.
        ''' </summary>
        Public Function Beginfensavo_report_follow_up_prod_no_prod_scrap_run_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal no_prod_time As Boolean, ByVal run_time As Boolean, ByVal shift_from As String, ByVal shift_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_follow_up_prod_no_prod_scrap_run_15_2_15", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, no_prod_time, run_time, shift_from, shift_to}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from this operation's own Begin call, because the response
        ''' is read with this operation's metadata.
        ''' </summary>
        Public Function Endfensavo_report_follow_up_prod_no_prod_scrap_run_15_2_15(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as user state.
        ''' </summary>
        Public Overloads Sub fensavo_report_follow_up_prod_no_prod_scrap_run_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal no_prod_time As Boolean, ByVal run_time As Boolean, ByVal shift_from As String, ByVal shift_to As String)
            Me.fensavo_report_follow_up_prod_no_prod_scrap_run_15_2_15Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, no_prod_time, run_time, shift_from, shift_to, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_report_follow_up_prod_no_prod_scrap_run_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal no_prod_time As Boolean, ByVal run_time As Boolean, ByVal shift_from As String, ByVal shift_to As String, ByVal userState As Object)
            ' Callback is created on the first event-based call of this operation and reused
            ' afterwards.
            If (Me.fensavo_report_follow_up_prod_no_prod_scrap_run_15_2_15OperationCompleted Is Nothing) Then
                Me.fensavo_report_follow_up_prod_no_prod_scrap_run_15_2_15OperationCompleted = AddressOf Me.Onfensavo_report_follow_up_prod_no_prod_scrap_run_15_2_15OperationCompleted
            End If
            ' The date strings are forwarded untouched, as in the blocking call.
            Me.InvokeAsync("fensavo_report_follow_up_prod_no_prod_scrap_run_15_2_15", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, no_prod_time, run_time, shift_from, shift_to}, Me.fensavo_report_follow_up_prod_no_prod_scrap_run_15_2_15OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_follow_up_prod_no_prod_scrap_run_15_2_15OperationCompleted(ByVal arg As Object)
            ' The result is raised only if a handler is attached.
            If (Not (Me.fensavo_report_follow_up_prod_no_prod_scrap_run_15_2_15CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error carries any fault, and Cancelled is set when the call was stopped through
                ' CancelAsync with the same userState.
                RaiseEvent fensavo_report_follow_up_prod_no_prod_scrap_run_15_2_15Completed(Me, New fensavo_report_follow_up_prod_no_prod_scrap_run_15_2_15CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same sixteen parameters in the same order as the string-date operation above. Here the
        ''' dates are Date values, which the serializer writes as XML dateTime, so no caller-side
        ''' formatting is involved.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_follow_up_prod_no_prod_scrap" & _ 
            "_run_3_0_N_2", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_follow_up_prod_no_prod_scrap_run_3_0_N_2(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal no_prod_time As Boolean, ByVal run_time As Boolean, ByVal shift_from As String, ByVal shift_to As String) As String
            ' Positions 10 and 11 are the dates, and 14 and 15 (zero-based) are the shift bounds.
            ' Reordering them breaks the match with the wrapped elements without any compile
            ' error.
            Dim results() As Object = Me.Invoke("fensavo_report_follow_up_prod_no_prod_scrap_run_3_0_N_2", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, no_prod_time, run_time, shift_from, shift_to})
            ' Converts the single return value to String.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking form; the IAsyncResult it returns must go to the matching End method.
        ''' </summary>
        Public Function Beginfensavo_report_follow_up_prod_no_prod_scrap_run_3_0_N_2(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal no_prod_time As Boolean, ByVal run_time As Boolean, ByVal shift_from As String, ByVal shift_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_follow_up_prod_no_prod_scrap_run_3_0_N_2", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, no_prod_time, run_time, shift_from, shift_to}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for completion, then returns index 0 or rethrows the fault from the call.
        ''' </summary>
        Public Function Endfensavo_report_follow_up_prod_no_prod_scrap_run_3_0_N_2(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing for userState.
        ''' </summary>
        Public Overloads Sub fensavo_report_follow_up_prod_no_prod_scrap_run_3_0_N_2Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal no_prod_time As Boolean, ByVal run_time As Boolean, ByVal shift_from As String, ByVal shift_to As String)
            Me.fensavo_report_follow_up_prod_no_prod_scrap_run_3_0_N_2Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, no_prod_time, run_time, shift_from, shift_to, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_report_follow_up_prod_no_prod_scrap_run_3_0_N_2Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal no_prod_time As Boolean, ByVal run_time As Boolean, ByVal shift_from As String, ByVal shift_to As String, ByVal userState As Object)
            ' Created on first use and stored, so every later call shares the delegate.
            If (Me.fensavo_report_follow_up_prod_no_prod_scrap_run_3_0_N_2OperationCompleted Is Nothing) Then
                Me.fensavo_report_follow_up_prod_no_prod_scrap_run_3_0_N_2OperationCompleted = AddressOf Me.Onfensavo_report_follow_up_prod_no_prod_scrap_run_3_0_N_2OperationCompleted
            End If
            ' Completion is raised on the context captured here.
            Me.InvokeAsync("fensavo_report_follow_up_prod_no_prod_scrap_run_3_0_N_2", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, no_prod_time, run_time, shift_from, shift_to}, Me.fensavo_report_follow_up_prod_no_prod_scrap_run_3_0_N_2OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_follow_up_prod_no_prod_scrap_run_3_0_N_2OperationCompleted(ByVal arg As Object)
            ' Raised only when there is a handler; otherwise the result is dropped.
            If (Not (Me.fensavo_report_follow_up_prod_no_prod_scrap_run_3_0_N_2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args wrap the full result array together with error, cancellation and
                ' state.
                RaiseEvent fensavo_report_follow_up_prod_no_prod_scrap_run_3_0_N_2Completed(Me, New fensavo_report_follow_up_prod_no_prod_scrap_run_3_0_N_2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The machine-analysis operations return a DataSet, not a string. The shift range comes
        ''' before the dates, and a status string comes last.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_machine_analysis_run_stop_time" & _ 
            "_2_6_I", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_machine_analysis_run_stop_time_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal status As String) As System.Data.DataSet
            ' Fifteen arguments, with shift_from and shift_to at positions 10 and 11, ahead of
            ' start_date and stop_date.
            Dim results() As Object = Me.Invoke("fensavo_report_machine_analysis_run_stop_time_2_6_I", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, status})
            ' The response carries the DataSet's schema and data, and the serializer rebuilds the
            ' DataSet from them. Its tables and columns are whatever the service sends, and CType
            ' only checks that the object is a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same fifteen request fields; callback and asyncState stay on the client.
        ''' </summary>
        Public Function Beginfensavo_report_machine_analysis_run_stop_time_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal status As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_machine_analysis_run_stop_time_2_6_I", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, status}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the rebuilt DataSet once the matching Begin call has completed, or rethrows its
        ''' fault.
        ''' </summary>
        Public Function Endfensavo_report_machine_analysis_run_stop_time_2_6_I(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as user state, so only one such call may be running at a time.
        ''' </summary>
        Public Overloads Sub fensavo_report_machine_analysis_run_stop_time_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal status As String)
            Me.fensavo_report_machine_analysis_run_stop_time_2_6_IAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, status, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_report_machine_analysis_run_stop_time_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal status As String, ByVal userState As Object)
            ' One shared completion delegate for this operation, created on first need.
            If (Me.fensavo_report_machine_analysis_run_stop_time_2_6_IOperationCompleted Is Nothing) Then
                Me.fensavo_report_machine_analysis_run_stop_time_2_6_IOperationCompleted = AddressOf Me.Onfensavo_report_machine_analysis_run_stop_time_2_6_IOperationCompleted
            End If
            ' Starts the request; completion is routed through the stored callback on the captured
            ' context.
            Me.InvokeAsync("fensavo_report_machine_analysis_run_stop_time_2_6_I", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, status}, Me.fensavo_report_machine_analysis_run_stop_time_2_6_IOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_machine_analysis_run_stop_time_2_6_IOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the DataSet result is discarded.
            If (Not (Me.fensavo_report_machine_analysis_run_stop_time_2_6_ICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results(0) inside the event args is the DataSet, still untyped as Object in the
                ' raw array.
                RaiseEvent fensavo_report_machine_analysis_run_stop_time_2_6_ICompleted(Me, New fensavo_report_machine_analysis_run_stop_time_2_6_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like the previous operation but with string dates and an extra Boolean. The dates are
        ''' sent exactly as given, and bolOrder_by_description is the final request element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_machine_analysis_run_stop_time" & _ 
            "_15_2_15", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_machine_analysis_run_stop_time_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal status As String, ByVal bolOrder_by_description As Boolean) As System.Data.DataSet
            ' Sixteen arguments: the fifteen of the Date-typed operation, with the dates as
            ' strings, plus the Boolean at index 15.
            Dim results() As Object = Me.Invoke("fensavo_report_machine_analysis_run_stop_time_15_2_15", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, status, bolOrder_by_description})
            ' The DataSet is rebuilt from the response; a wrong result type would fail here with
            ' InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The Boolean stays in the request fields ahead of callback and asyncState.
        ''' </summary>
        Public Function Beginfensavo_report_machine_analysis_run_stop_time_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal status As String, ByVal bolOrder_by_description As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_machine_analysis_run_stop_time_15_2_15", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, status, bolOrder_by_description}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pair only with the IAsyncResult from this operation's Begin method.
        ''' </summary>
        Public Function Endfensavo_report_machine_analysis_run_stop_time_15_2_15(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing for userState.
        ''' </summary>
        Public Overloads Sub fensavo_report_machine_analysis_run_stop_time_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal status As String, ByVal bolOrder_by_description As Boolean)
            Me.fensavo_report_machine_analysis_run_stop_time_15_2_15Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, status, bolOrder_by_description, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_report_machine_analysis_run_stop_time_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal status As String, ByVal bolOrder_by_description As Boolean, ByVal userState As Object)
            ' Delegate created once and reused for every event-based call of this operation.
            If (Me.fensavo_report_machine_analysis_run_stop_time_15_2_15OperationCompleted Is Nothing) Then
                Me.fensavo_report_machine_analysis_run_stop_time_15_2_15OperationCompleted = AddressOf Me.Onfensavo_report_machine_analysis_run_stop_time_15_2_15OperationCompleted
            End If
            ' Same argument order as the blocking call, including the trailing Boolean.
            Me.InvokeAsync("fensavo_report_machine_analysis_run_stop_time_15_2_15", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, status, bolOrder_by_description}, Me.fensavo_report_machine_analysis_run_stop_time_15_2_15OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_machine_analysis_run_stop_time_15_2_15OperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is subscribed.
            If (Not (Me.fensavo_report_machine_analysis_run_stop_time_15_2_15CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw results, error, cancel flag and state for this operation's
                ' Completed handlers.
                RaiseEvent fensavo_report_machine_analysis_run_stop_time_15_2_15Completed(Me, New fensavo_report_machine_analysis_run_stop_time_15_2_15CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same sixteen parameters as the string-date machine-analysis operation, but with
        ''' Date-typed dates written as XML dateTime.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_machine_analysis_run_stop_time" & _ 
            "_3_0_N", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_machine_analysis_run_stop_time_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal status As String, ByVal bolOrder_by_description As Boolean) As System.Data.DataSet
            ' The argument order matches the signature exactly: the ranges, then the shift pair,
            ' the dates, status, and the ordering flag last.
            Dim results() As Object = Me.Invoke("fensavo_report_machine_analysis_run_stop_time_3_0_N", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, status, bolOrder_by_description})
            ' Casts the single return value to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form; callback and asyncState are appended after the request fields.
        ''' </summary>
        Public Function Beginfensavo_report_machine_analysis_run_stop_time_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal status As String, ByVal bolOrder_by_description As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_machine_analysis_run_stop_time_3_0_N", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, status, bolOrder_by_description}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This must receive the IAsyncResult from
        ''' Beginfensavo_report_machine_analysis_run_stop_time_3_0_N and no other Begin method. It
        ''' rethrows any fault raised during the call.
        ''' </summary>
        Public Function Endfensavo_report_machine_analysis_run_stop_time_3_0_N(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Event-based start without a user state.
        ''' </summary>
        Public Overloads Sub fensavo_report_machine_analysis_run_stop_time_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal status As String, ByVal bolOrder_by_description As Boolean)
            ' Passes Nothing as userState to the overload that accepts one, so a second call made
            ' this way while one is still running is rejected by the base class.
            Me.fensavo_report_machine_analysis_run_stop_time_3_0_NAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, status, bolOrder_by_description, Nothing)
        End Sub
        
    End Class
    
End Namespace
