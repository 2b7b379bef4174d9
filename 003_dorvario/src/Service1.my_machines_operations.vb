' Client-side SOAP proxy calls for stop-reason reports, weekly machine efficiency reports and a
' per-user machine list, with each remote operation offered in three forms that share one set of
' wire metadata. The synchronous method carries the SOAP attribute and calls Invoke, which
' serializes the argument array as a wrapped literal document, posts it and blocks for the reply.
' The Begin/End pairs split that round trip into two IAsyncResult halves, and the Async overloads
' use InvokeAsync with a cached completion delegate that turns the framework's
' InvokeCompletedEventArgs into a typed Completed event. Every form finds its serialization
' metadata through the operation-name string, so that string must stay equal to the name of the
' attributed synchronous method. The first element of each reply is cast to DataSet, or to String
' for the add and delete operations.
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
        ''' Finishes a stop-reason-with-time call started through BeginInvoke under the _3_0_S name.
        ''' EndInvoke waits if the reply has not arrived yet, and it rethrows any transport error or
        ''' SOAP fault here rather than from the starting call.
        ''' </summary>
        Public Function Endfensavo_report_stop_reason_with_time_3_0_S(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' results holds the deserialized return values in order. A wrapped literal operation
            ' with a single return value puts it at index 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' CType is checked at run time: a nil result comes back as Nothing, and a value of any
            ' other type raises InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload with no caller token. Because userState is Nothing, a Completed handler cannot
        ''' use UserState to tell overlapping calls of this operation apart.
        ''' </summary>
        Public Overloads Sub fensavo_report_stop_reason_with_time_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String)
            Me.fensavo_report_stop_reason_with_time_3_0_SAsync(company_id, company_key, machine_id, start_date, stop_date, stop_reason, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based start. It returns at once, and the DataSet or the error is delivered later
        ''' through the Completed event, not through a return value.
        ''' </summary>
        Public Overloads Sub fensavo_report_stop_reason_with_time_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String, ByVal userState As Object)
            ' The delegate is created on first use and kept in the field, so later calls reuse one
            ' callback instead of building a new one each time.
            If (Me.fensavo_report_stop_reason_with_time_3_0_SOperationCompleted Is Nothing) Then
                Me.fensavo_report_stop_reason_with_time_3_0_SOperationCompleted = AddressOf Me.Onfensavo_report_stop_reason_with_time_3_0_SOperationCompleted
            End If
            ' The name string selects the attributed method whose metadata drives serialization.
            ' The array must follow that method's parameter order because values are matched by
            ' position, not by name; here the two Date values travel as dateTime elements.
            Me.InvokeAsync("fensavo_report_stop_reason_with_time_3_0_S", New Object() {company_id, company_key, machine_id, start_date, stop_date, stop_reason}, Me.fensavo_report_stop_reason_with_time_3_0_SOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the InvokeAsync call ends. It is posted through the synchronization context
        ''' captured when the call started, so in a UI application the handler runs on the thread
        ''' that began the call.
        ''' </summary>
        Private Sub Onfensavo_report_stop_reason_with_time_3_0_SOperationCompleted(ByVal arg As Object)
            ' The event's delegate field is Nothing while no handler is attached. In that case the
            ' outcome, including any error, is dropped without notice.
            If (Not (Me.fensavo_report_stop_reason_with_time_3_0_SCompletedEvent) Is Nothing) Then
                ' The framework always passes an InvokeCompletedEventArgs as arg, so this cast
                ' does not fail for callbacks wired up by the Async method above.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are handed to the typed event arguments.
                ' The raw object array is passed through unchanged, so the DataSet is still at
                ' index 0.
                RaiseEvent fensavo_report_stop_reason_with_time_3_0_SCompleted(Me, New fensavo_report_stop_reason_with_time_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Department-range stop-reason report. The attribute fixes the SOAP action, the request
        ''' and response namespaces, literal use and the Wrapped style, in which all ten parameters
        ''' become child elements of one element named after the operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_stop_reason_department", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_stop_reason_department(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String, ByVal part_no As String) As System.Data.DataSet
            ' Invoke blocks the calling thread until the HTTP reply arrives or the proxy timeout
            ' elapses. A SOAP fault surfaces as SoapException and an HTTP failure as WebException.
            ' The from/to values are sent as given, with no ordering or empty check on the client
            ' side.
            Dim results() As Object = Me.Invoke("fensavo_report_stop_reason_department", New Object() {company_id, company_key, department_from, department_to, machine_from, machine_to, start_date, stop_date, stop_reason, part_no})
            ' The reply DataSet arrives fully deserialized, tables and rows included. Callers get
            ' a new object per call, so changing it does not affect later calls.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The returned IAsyncResult must be passed to the matching End method to collect the
        ''' DataSet or the exception. If a callback is given, it runs on a worker thread, not on a
        ''' captured context.
        ''' </summary>
        Public Function Beginfensavo_report_stop_reason_department(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String, ByVal part_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array must hold the same ten values in the same order as in the synchronous
            ' method. Otherwise values would be written into the wrong elements without any error.
            Return Me.BeginInvoke("fensavo_report_stop_reason_department", New Object() {company_id, company_key, department_from, department_to, machine_from, machine_to, start_date, stop_date, stop_reason, part_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' If this is called before the reply is complete, it blocks until the reply is in. Each
        ''' Begin call needs one End call to obtain its outcome.
        ''' </summary>
        Public Function Endfensavo_report_stop_reason_department(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the department report without a caller token. The overload below does the work.
        ''' </summary>
        Public Overloads Sub fensavo_report_stop_reason_departmentAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String, ByVal part_no As String)
            Me.fensavo_report_stop_reason_departmentAsync(company_id, company_key, department_from, department_to, machine_from, machine_to, start_date, stop_date, stop_reason, part_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' The ten values are the same as in the blocking call; only the way the outcome is
        ''' delivered differs.
        ''' </summary>
        Public Overloads Sub fensavo_report_stop_reason_departmentAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String, ByVal part_no As String, ByVal userState As Object)
            ' The callback is cached in the same lazy way as for the other operations, so
            ' concurrent starts at worst assign the same kind of delegate twice.
            If (Me.fensavo_report_stop_reason_departmentOperationCompleted Is Nothing) Then
                Me.fensavo_report_stop_reason_departmentOperationCompleted = AddressOf Me.Onfensavo_report_stop_reason_departmentOperationCompleted
            End If
            ' The operation name here must match the one used by Invoke and BeginInvoke for this
            ' report. A mismatch would send the request under another operation's action.
            Me.InvokeAsync("fensavo_report_stop_reason_department", New Object() {company_id, company_key, department_from, department_to, machine_from, machine_to, start_date, stop_date, stop_reason, part_no}, Me.fensavo_report_stop_reason_departmentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the department report. It raises the typed event only when a
        ''' subscriber is attached.
        ''' </summary>
        Private Sub Onfensavo_report_stop_reason_departmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_report_stop_reason_departmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments type is specific to this operation, so a handler for another
                ' report's Completed event cannot be attached here.
                RaiseEvent fensavo_report_stop_reason_departmentCompleted(Me, New fensavo_report_stop_reason_departmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Separate server operation with the same parameter list as
        ''' fensavo_report_stop_reason_department. The two are not interchangeable: each is bound to
        ''' its own action URI.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_stop_reason_department_2_6_B", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_stop_reason_department_2_6_B(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String, ByVal part_no As String) As System.Data.DataSet
            ' This makes the same blocking call as the plain department report but names the
            ' _2_6_B operation. The string, not this method's own name, decides which attribute
            ' and action are used at run time.
            Dim results() As Object = Me.Invoke("fensavo_report_stop_reason_department_2_6_B", New Object() {company_id, company_key, department_from, department_to, machine_from, machine_to, start_date, stop_date, stop_reason, part_no})
            ' The result is cast to DataSet just as for the plain department report. Its tables
            ' and columns are whatever the _2_6_B operation returns.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form for _2_6_B. The parameter list and order match the blocking call exactly, as
        ''' the positional matching requires.
        ''' </summary>
        Public Function Beginfensavo_report_stop_reason_department_2_6_B(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String, ByVal part_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_stop_reason_department_2_6_B", New Object() {company_id, company_key, department_from, department_to, machine_from, machine_to, start_date, stop_date, stop_reason, part_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the _2_6_B outcome. Passing an IAsyncResult from another operation's Begin call
        ''' is not guarded against in this method.
        ''' </summary>
        Public Function Endfensavo_report_stop_reason_department_2_6_B(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience start for _2_6_B with userState Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_report_stop_reason_department_2_6_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String, ByVal part_no As String)
            Me.fensavo_report_stop_reason_department_2_6_BAsync(company_id, company_key, department_from, department_to, machine_from, machine_to, start_date, stop_date, stop_reason, part_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_report_stop_reason_department_2_6_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String, ByVal part_no As String, ByVal userState As Object)
            ' Each operation keeps its own cached callback field. Sharing one between operations
            ' would route results to the wrong Completed event.
            If (Me.fensavo_report_stop_reason_department_2_6_BOperationCompleted Is Nothing) Then
                Me.fensavo_report_stop_reason_department_2_6_BOperationCompleted = AddressOf Me.Onfensavo_report_stop_reason_department_2_6_BOperationCompleted
            End If
            ' Same ten positional values as the synchronous _2_6_B call, delivered through the
            ' _2_6_B completion callback.
            Me.InvokeAsync("fensavo_report_stop_reason_department_2_6_B", New Object() {company_id, company_key, department_from, department_to, machine_from, machine_to, start_date, stop_date, stop_reason, part_no}, Me.fensavo_report_stop_reason_department_2_6_BOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_stop_reason_department_2_6_BOperationCompleted(ByVal arg As Object)
            ' When no subscriber is attached, the completed _2_6_B call is discarded without
            ' notice.
            If (Not (Me.fensavo_report_stop_reason_department_2_6_BCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_report_stop_reason_department_2_6_BCompleted(Me, New fensavo_report_stop_reason_department_2_6_BCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Weekly machine efficiency report filtered by six from/to pairs: department, category,
        ''' zone, machine, shift and week. All fourteen values are strings, so the week bounds
        ''' travel in whatever text form the caller builds; the proxy does not parse them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_machine_eff_week_2_6_H", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_machine_eff_week_2_6_H(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_week As String, ByVal stop_week As String) As System.Data.DataSet
            ' Fourteen positional values. Adding or moving a pair means updating this array and
            ' the ones in the Begin and Async methods too, or later values shift into the wrong
            ' elements.
            Dim results() As Object = Me.Invoke("fensavo_report_machine_eff_week_2_6_H", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_week, stop_week})
            ' Unlike the stop-reason reports, no Date values are involved here. Every filter
            ' reaches the server exactly as the caller typed it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form with the same fourteen strings followed by the callback and state. A
        ''' worker-thread callback must not touch UI controls directly.
        ''' </summary>
        Public Function Beginfensavo_report_machine_eff_week_2_6_H(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_week As String, ByVal stop_week As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_machine_eff_week_2_6_H", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_week, stop_week}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the weekly efficiency DataSet, or rethrows the failure, for the call behind
        ''' asyncResult.
        ''' </summary>
        Public Function Endfensavo_report_machine_eff_week_2_6_H(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the weekly efficiency report with no caller token. A Nothing UserState means
        ''' handlers cannot distinguish overlapping weekly requests.
        ''' </summary>
        Public Overloads Sub fensavo_report_machine_eff_week_2_6_HAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_week As String, ByVal stop_week As String)
            Me.fensavo_report_machine_eff_week_2_6_HAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_week, stop_week, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState passed here comes back unchanged in the completed event arguments. This
        ''' lets a caller match each reply to its request.
        ''' </summary>
        Public Overloads Sub fensavo_report_machine_eff_week_2_6_HAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_week As String, ByVal stop_week As String, ByVal userState As Object)
            If (Me.fensavo_report_machine_eff_week_2_6_HOperationCompleted Is Nothing) Then
                Me.fensavo_report_machine_eff_week_2_6_HOperationCompleted = AddressOf Me.Onfensavo_report_machine_eff_week_2_6_HOperationCompleted
            End If
            ' The argument order here mirrors the synchronous call: department, category, zone,
            ' machine, shift, then week.
            Me.InvokeAsync("fensavo_report_machine_eff_week_2_6_H", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_week, stop_week}, Me.fensavo_report_machine_eff_week_2_6_HOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_machine_eff_week_2_6_HOperationCompleted(ByVal arg As Object)
            ' A Completed event with no subscribers means the weekly report result is never seen
            ' by the caller.
            If (Not (Me.fensavo_report_machine_eff_week_2_6_HCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_report_machine_eff_week_2_6_HCompleted(Me, New fensavo_report_machine_eff_week_2_6_HCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' _3_0_O counterpart with the identical fourteen-string signature. Only the operation name
        ''' and action differ, so the shape of the returned DataSet is whatever that operation
        ''' sends.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_machine_eff_week_3_0_O", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_machine_eff_week_3_0_O(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_week As String, ByVal stop_week As String) As System.Data.DataSet
            ' Because the signatures match, calling the wrong one of _2_6_H and _3_0_O compiles
            ' and runs. Only the contents of the reply reveal the mix-up.
            Dim results() As Object = Me.Invoke("fensavo_report_machine_eff_week_3_0_O", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_week, stop_week})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form for _3_0_O, with the same positional contract as the blocking call.
        ''' </summary>
        Public Function Beginfensavo_report_machine_eff_week_3_0_O(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_week As String, ByVal stop_week As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_machine_eff_week_3_0_O", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_week, stop_week}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the _3_0_O DataSet, or rethrows the error raised during the call.
        ''' </summary>
        Public Function Endfensavo_report_machine_eff_week_3_0_O(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience start for _3_0_O with no caller token.
        ''' </summary>
        Public Overloads Sub fensavo_report_machine_eff_week_3_0_OAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_week As String, ByVal stop_week As String)
            Me.fensavo_report_machine_eff_week_3_0_OAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_week, stop_week, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based _3_0_O start. It returns immediately, and the outcome comes through the
        ''' typed Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_report_machine_eff_week_3_0_OAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_week As String, ByVal stop_week As String, ByVal userState As Object)
            If (Me.fensavo_report_machine_eff_week_3_0_OOperationCompleted Is Nothing) Then
                Me.fensavo_report_machine_eff_week_3_0_OOperationCompleted = AddressOf Me.Onfensavo_report_machine_eff_week_3_0_OOperationCompleted
            End If
            ' The name string must stay exactly as the synchronous _3_0_O method is named, because
            ' the metadata lookup uses it.
            Me.InvokeAsync("fensavo_report_machine_eff_week_3_0_O", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_week, stop_week}, Me.fensavo_report_machine_eff_week_3_0_OOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_machine_eff_week_3_0_OOperationCompleted(ByVal arg As Object)
            ' The completed _3_0_O call is raised to subscribers only when at least one is
            ' attached.
            If (Not (Me.fensavo_report_machine_eff_week_3_0_OCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_report_machine_eff_week_3_0_OCompleted(Me, New fensavo_report_machine_eff_week_3_0_OCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Delete operation on the per-user machine list, keyed by machine_id and who. Unlike the
        ''' report calls, the reply is a single string whose content is not checked by the proxy.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_my_machines_delete", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_my_machines_delete(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal who As String) As String
            ' Four values in the order company_id, company_key, machine_id, who. This is the same
            ' order the add operation uses.
            Dim results() As Object = Me.Invoke("fensavo_my_machines_delete", New Object() {company_id, company_key, machine_id, who})
            ' This is a String cast: a nil reply returns Nothing. Callers that compare the
            ' returned text should allow for it.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form for the delete. The String outcome is read through the End method.
        ''' </summary>
        Public Function Beginfensavo_my_machines_delete(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_my_machines_delete", New Object() {company_id, company_key, machine_id, who}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the delete reply text, or rethrows the error from the call.
        ''' </summary>
        Public Function Endfensavo_my_machines_delete(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the delete without a caller token.
        ''' </summary>
        Public Overloads Sub fensavo_my_machines_deleteAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal who As String)
            Me.fensavo_my_machines_deleteAsync(company_id, company_key, machine_id, who, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async delete. If several deletes run at once, a distinct userState is the only way to
        ''' pair each reply with its machine.
        ''' </summary>
        Public Overloads Sub fensavo_my_machines_deleteAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal who As String, ByVal userState As Object)
            If (Me.fensavo_my_machines_deleteOperationCompleted Is Nothing) Then
                Me.fensavo_my_machines_deleteOperationCompleted = AddressOf Me.Onfensavo_my_machines_deleteOperationCompleted
            End If
            ' Same four positional values as the blocking delete, sent under the delete operation
            ' name.
            Me.InvokeAsync("fensavo_my_machines_delete", New Object() {company_id, company_key, machine_id, who}, Me.fensavo_my_machines_deleteOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_my_machines_deleteOperationCompleted(ByVal arg As Object)
            ' The delete outcome reaches the caller only through subscribers of the Completed
            ' event.
            If (Not (Me.fensavo_my_machines_deleteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_my_machines_deleteCompleted(Me, New fensavo_my_machines_deleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Reads the machine list for who. It takes three arguments, one fewer than add and delete,
        ''' because no machine_id is needed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_my_machines", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_my_machines(ByVal company_id As String, ByVal company_key As String, ByVal who As String) As System.Data.DataSet
            ' The request carries only the caller's identity values; there are no filters or
            ' dates.
            Dim results() As Object = Me.Invoke("fensavo_get_my_machines", New Object() {company_id, company_key, who})
            ' The whole list arrives as one DataSet in a single reply. An empty list still depends
            ' on what the server puts in that DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the machine-list read.
        ''' </summary>
        Public Function Beginfensavo_get_my_machines(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_my_machines", New Object() {company_id, company_key, who}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the machine-list DataSet for the call behind asyncResult.
        ''' </summary>
        Public Function Endfensavo_get_my_machines(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the machine-list read without a caller token.
        ''' </summary>
        Public Overloads Sub fensavo_get_my_machinesAsync(ByVal company_id As String, ByVal company_key As String, ByVal who As String)
            Me.fensavo_get_my_machinesAsync(company_id, company_key, who, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based machine-list read, whose result arrives through the typed Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_get_my_machinesAsync(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal userState As Object)
            If (Me.fensavo_get_my_machinesOperationCompleted Is Nothing) Then
                Me.fensavo_get_my_machinesOperationCompleted = AddressOf Me.Onfensavo_get_my_machinesOperationCompleted
            End If
            ' Three positional values, matching the synchronous list method.
            Me.InvokeAsync("fensavo_get_my_machines", New Object() {company_id, company_key, who}, Me.fensavo_get_my_machinesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_my_machinesOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when nobody is subscribed.
            If (Not (Me.fensavo_get_my_machinesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_my_machinesCompleted(Me, New fensavo_get_my_machinesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same arguments as fensavo_get_my_machines, but a separate operation that may return a
        ''' differently shaped data set.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_my_machines_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_my_machines_3_0(ByVal company_id As String, ByVal company_key As String, ByVal who As String) As System.Data.DataSet
            ' The _3_0 name string is what makes this call differ from the plain list read. The
            ' argument array is identical.
            Dim results() As Object = Me.Invoke("fensavo_get_my_machines_3_0", New Object() {company_id, company_key, who})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form for the _3_0 list read, with the same three values.
        ''' </summary>
        Public Function Beginfensavo_get_my_machines_3_0(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_my_machines_3_0", New Object() {company_id, company_key, who}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the _3_0 list DataSet, or rethrows the error raised during the call.
        ''' </summary>
        Public Function Endfensavo_get_my_machines_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the _3_0 list read with userState Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_get_my_machines_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal who As String)
            Me.fensavo_get_my_machines_3_0Async(company_id, company_key, who, Nothing)
        End Sub
        
        ''' <summary>
        ''' The async _3_0 list read has its own cached callback and its own Completed event,
        ''' separate from the plain list read.
        ''' </summary>
        Public Overloads Sub fensavo_get_my_machines_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal userState As Object)
            If (Me.fensavo_get_my_machines_3_0OperationCompleted Is Nothing) Then
                Me.fensavo_get_my_machines_3_0OperationCompleted = AddressOf Me.Onfensavo_get_my_machines_3_0OperationCompleted
            End If
            ' Sends the three values under the _3_0 operation name.
            Me.InvokeAsync("fensavo_get_my_machines_3_0", New Object() {company_id, company_key, who}, Me.fensavo_get_my_machines_3_0OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_my_machines_3_0OperationCompleted(ByVal arg As Object)
            ' With no subscriber attached, the _3_0 list result is discarded.
            If (Not (Me.fensavo_get_my_machines_3_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_my_machines_3_0Completed(Me, New fensavo_get_my_machines_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' _3_0_R adds strTime_span as a fourth value, sent as raw text after who. The proxy
        ''' neither parses nor checks its format.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_my_machines_3_0_R", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_my_machines_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal strTime_span As String) As System.Data.DataSet
            ' strTime_span must stay last in the array, matching its position in the method
            ' signature.
            Dim results() As Object = Me.Invoke("fensavo_get_my_machines_3_0_R", New Object() {company_id, company_key, who, strTime_span})
            ' Returns the DataSet produced for the requested span, or Nothing if the result is
            ' nil.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form for _3_0_R, with the four values followed by the callback and state.
        ''' </summary>
        Public Function Beginfensavo_get_my_machines_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal strTime_span As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_my_machines_3_0_R", New Object() {company_id, company_key, who, strTime_span}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the _3_0_R DataSet for the call behind asyncResult.
        ''' </summary>
        Public Function Endfensavo_get_my_machines_3_0_R(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the _3_0_R read without a caller token.
        ''' </summary>
        Public Overloads Sub fensavo_get_my_machines_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal strTime_span As String)
            Me.fensavo_get_my_machines_3_0_RAsync(company_id, company_key, who, strTime_span, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based _3_0_R read. UserState lets the caller tell which span a reply belongs to.
        ''' </summary>
        Public Overloads Sub fensavo_get_my_machines_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal strTime_span As String, ByVal userState As Object)
            If (Me.fensavo_get_my_machines_3_0_ROperationCompleted Is Nothing) Then
                Me.fensavo_get_my_machines_3_0_ROperationCompleted = AddressOf Me.Onfensavo_get_my_machines_3_0_ROperationCompleted
            End If
            ' Four positional values, sent under the _3_0_R operation name.
            Me.InvokeAsync("fensavo_get_my_machines_3_0_R", New Object() {company_id, company_key, who, strTime_span}, Me.fensavo_get_my_machines_3_0_ROperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_my_machines_3_0_ROperationCompleted(ByVal arg As Object)
            ' The _3_0_R result is raised only to attached subscribers.
            If (Not (Me.fensavo_get_my_machines_3_0_RCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_my_machines_3_0_RCompleted(Me, New fensavo_get_my_machines_3_0_RCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Add counterpart of the delete operation, taking the same four arguments in the same
        ''' order and returning a String reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_my_machines_add", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_my_machines_add(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal who As String) As String
            ' Sends company_id, company_key, machine_id and who. Swapping machine_id and who would
            ' still serialize without any error.
            Dim results() As Object = Me.Invoke("fensavo_my_machines_add", New Object() {company_id, company_key, machine_id, who})
            ' The reply text is returned as is, or as Nothing if nil. The proxy does not interpret
            ' it.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form of the add, whose reply text is read through the End method.
        ''' </summary>
        Public Function Beginfensavo_my_machines_add(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_my_machines_add", New Object() {company_id, company_key, machine_id, who}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the add reply text, or rethrows the error from the call.
        ''' </summary>
        Public Function Endfensavo_my_machines_add(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the add without a caller token.
        ''' </summary>
        Public Overloads Sub fensavo_my_machines_addAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal who As String)
            Me.fensavo_my_machines_addAsync(company_id, company_key, machine_id, who, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async add. A distinct userState per call pairs each reply with the machine that was
        ''' added.
        ''' </summary>
        Public Overloads Sub fensavo_my_machines_addAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal who As String, ByVal userState As Object)
            If (Me.fensavo_my_machines_addOperationCompleted Is Nothing) Then
                Me.fensavo_my_machines_addOperationCompleted = AddressOf Me.Onfensavo_my_machines_addOperationCompleted
            End If
            ' The four values are in the same positional order as in the synchronous add.
            Me.InvokeAsync("fensavo_my_machines_add", New Object() {company_id, company_key, machine_id, who}, Me.fensavo_my_machines_addOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_my_machines_addOperationCompleted(ByVal arg As Object)
            ' The add outcome is raised only when a handler is attached; otherwise it is dropped.
            If (Not (Me.fensavo_my_machines_addCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_my_machines_addCompleted(Me, New fensavo_my_machines_addCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
