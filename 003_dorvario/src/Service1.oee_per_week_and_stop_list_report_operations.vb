' Sends SOAP requests for report data (OEE run-time, OEE per week, OEE per week by department,
' zone and category, and stop lists) and returns each reply as a DataSet. Every request carries a
' company id and key, a username, one or more from/to ranges and a start and stop date, all as
' plain strings. Most operations come in three calling styles that share one operation name and
' one argument layout: a blocking method built on Invoke, a Begin/End pair for the IAsyncResult
' pattern, and an Async method whose result is raised later through a Completed event. In every
' style the arguments are packed into an Object array in declaration order and sent as a wrapped,
' literal document message, and the first element of the returned array is cast to DataSet. The
' event style keeps one completion delegate per operation in a field that is created on the first
' call and reused after that.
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
        ''' Starts the 15-value run-time request and returns at once. username is the 3rd value
        ''' here, not the last as in the per-week and stop-list calls, and shift_from and shift_to
        ''' are the 11th and 12th values, which puts start_date 13th and stop_date 14th. Pass the
        ''' returned IAsyncResult only to Endfensavo_report_oee_2_run_time_15_2_150. callback and
        ''' asyncState go to the framework beside the message and are not sent to the server.
        ''' </summary>
        Public Function Beginfensavo_report_oee_2_run_time_15_2_150(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_oee_2_run_time_15_2_150", New Object() {company_id, company_key, username, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes a call started by the matching Begin method. If the response has not arrived
        ''' yet, it blocks the calling thread until it does. A SOAP fault or transport error from
        ''' the call is thrown here, not from Begin.
        ''' </summary>
        Public Function Endfensavo_report_oee_2_run_time_15_2_150(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Only element 0 is read because the operation has no ByRef parameters, so the array
            ' holds just the return value. If that value is Nothing, CType also gives Nothing. If
            ' it is some other type, the cast throws InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing. The Completed event then reports
        ''' UserState as Nothing, so two overlapping calls started this way cannot be told apart by
        ''' that value.
        ''' </summary>
        Public Overloads Sub fensavo_report_oee_2_run_time_15_2_150Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String)
            Me.fensavo_report_oee_2_run_time_15_2_150Async(company_id, company_key, username, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based start that returns without waiting. The DataSet arrives later through
        ''' fensavo_report_oee_2_run_time_15_2_150Completed, which is posted to the synchronization
        ''' context captured when this method runs, such as the UI thread in a forms application.
        ''' userState comes back unchanged in the event arguments, so callers can match results to
        ''' requests.
        ''' </summary>
        Public Overloads Sub fensavo_report_oee_2_run_time_15_2_150Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal userState As Object)
            ' Builds the completion delegate only on the first call from this proxy instance.
            ' Later calls reuse it, so every completion of this operation passes through
            ' Onfensavo_report_oee_2_run_time_15_2_150OperationCompleted.
            If (Me.fensavo_report_oee_2_run_time_15_2_150OperationCompleted Is Nothing) Then
                Me.fensavo_report_oee_2_run_time_15_2_150OperationCompleted = AddressOf Me.Onfensavo_report_oee_2_run_time_15_2_150OperationCompleted
            End If
            ' The name string must match a method of this class that carries the SOAP attribute,
            ' because the framework takes the message layout from that method. The compiler does
            ' not check the string. The 15 values keep the same order as in the Begin method.
            Me.InvokeAsync("fensavo_report_oee_2_run_time_15_2_150", New Object() {company_id, company_key, username, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, Me.fensavo_report_oee_2_run_time_15_2_150OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the framework when the request ends. arg is the framework's
        ''' InvokeCompletedEventArgs, and its parts are repackaged into this operation's own
        ''' Completed arguments.
        ''' </summary>
        Private Sub Onfensavo_report_oee_2_run_time_15_2_150OperationCompleted(ByVal arg As Object)
            ' CompletedEvent is the hidden backing field that Visual Basic creates for the
            ' Completed event. When no handler is attached, the outcome, including any error, is
            ' dropped without notice.
            If (Not (Me.fensavo_report_oee_2_run_time_15_2_150CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the whole Results array, the Error, the Cancelled flag and the caller's
                ' UserState unchanged. Picking the DataSet out of the array is left to the
                ' event-arguments type.
                RaiseEvent fensavo_report_oee_2_run_time_15_2_150Completed(Me, New fensavo_report_oee_2_run_time_15_2_150CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sixteen-value run-time request: the same 15 leading values, in the same order as the
        ''' 15_2_150 Begin call, with bolDisable_shift_grouping added as the 16th. The attribute
        ''' sets the SOAPAction header and the request and response namespaces. Wrapped literal
        ''' style sends each argument as a child element named after its parameter, so renaming a
        ''' parameter changes the XML element name that goes on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_oee_2_run_time_16_1_118", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_oee_2_run_time_16_1_118(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal bolDisable_shift_grouping As String) As System.Data.DataSet
            ' bolDisable_shift_grouping is a String and is sent as whatever text the caller
            ' passes, with no conversion or check on this side. It must stay last in the array to
            ' line up with the 16th parameter.
            Dim results() As Object = Me.Invoke("fensavo_report_oee_2_run_time_16_1_118", New Object() {company_id, company_key, username, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, bolDisable_shift_grouping})
            ' Invoke blocks the calling thread until the whole reply has been received and
            ' deserialized. On a UI thread the interface stays unresponsive for as long as the
            ' report query runs.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the 16-value request without blocking. The array must match the synchronous
        ''' method exactly, because both use the same operation name and therefore the same message
        ''' layout. Finish with Endfensavo_report_oee_2_run_time_16_1_118.
        ''' </summary>
        Public Function Beginfensavo_report_oee_2_run_time_16_1_118(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal bolDisable_shift_grouping As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_oee_2_run_time_16_1_118", New Object() {company_id, company_key, username, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, bolDisable_shift_grouping}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the call started by Beginfensavo_report_oee_2_run_time_16_1_118 and returns
        ''' its DataSet, or throws the error that call ended with.
        ''' </summary>
        Public Function Endfensavo_report_oee_2_run_time_16_1_118(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState. The next overload explains how the result is
        ''' delivered.
        ''' </summary>
        Public Overloads Sub fensavo_report_oee_2_run_time_16_1_118Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal bolDisable_shift_grouping As String)
            Me.fensavo_report_oee_2_run_time_16_1_118Async(company_id, company_key, username, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, bolDisable_shift_grouping, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-style start for the 16-value run-time report. The DataSet reaches callers only
        ''' through fensavo_report_oee_2_run_time_16_1_118Completed, which is raised after the reply
        ''' has been parsed.
        ''' </summary>
        Public Overloads Sub fensavo_report_oee_2_run_time_16_1_118Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal bolDisable_shift_grouping As String, ByVal userState As Object)
            ' Creates the shared completion delegate on first use, as for the 15_2_150 operation.
            ' Each operation keeps its own delegate field, so completions are routed to the right
            ' event.
            If (Me.fensavo_report_oee_2_run_time_16_1_118OperationCompleted Is Nothing) Then
                Me.fensavo_report_oee_2_run_time_16_1_118OperationCompleted = AddressOf Me.Onfensavo_report_oee_2_run_time_16_1_118OperationCompleted
            End If
            ' Same order as the synchronous call, with bolDisable_shift_grouping 16th. userState
            ' travels beside the message, not inside it.
            Me.InvokeAsync("fensavo_report_oee_2_run_time_16_1_118", New Object() {company_id, company_key, username, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, bolDisable_shift_grouping}, Me.fensavo_report_oee_2_run_time_16_1_118OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the framework's completion into this operation's Completed event. If nothing has
        ''' subscribed, the outcome of the call is lost.
        ''' </summary>
        Private Sub Onfensavo_report_oee_2_run_time_16_1_118OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_report_oee_2_run_time_16_1_118CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_report_oee_2_run_time_16_1_118Completed(Me, New fensavo_report_oee_2_run_time_16_1_118CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Nine-value per-week report. Instead of from/to ranges for department, category and zone,
        ''' it takes single app and dep values, and it has only a machine range and no shift range.
        ''' username comes last. As with every wrapped operation here, each parameter name is also
        ''' the name of the element sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_oee_per_week", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_oee_per_week(ByVal company_id As String, ByVal company_key As String, ByVal app As String, ByVal dep As String, ByVal from_machine As String, ByVal to_machine As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String) As System.Data.DataSet
            ' The array is matched by position. With 9 values, start_date must be 7th, stop_date
            ' 8th and username 9th. Swapping from_machine and to_machine still compiles, but the
            ' two values are then sent swapped.
            Dim results() As Object = Me.Invoke("fensavo_report_oee_per_week", New Object() {company_id, company_key, app, dep, from_machine, to_machine, start_date, stop_date, username})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same 9-value request without blocking. Pair it with
        ''' Endfensavo_report_oee_per_week, not with another End method.
        ''' </summary>
        Public Function Beginfensavo_report_oee_per_week(ByVal company_id As String, ByVal company_key As String, ByVal app As String, ByVal dep As String, ByVal from_machine As String, ByVal to_machine As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_oee_per_week", New Object() {company_id, company_key, app, dep, from_machine, to_machine, start_date, stop_date, username}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes that request. If the reply has not arrived yet, it blocks until it does, then
        ''' returns element 0 as a DataSet or throws the call's error.
        ''' </summary>
        Public Function Endfensavo_report_oee_per_week(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload without a userState. The Completed event then reports UserState as Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_report_oee_per_weekAsync(ByVal company_id As String, ByVal company_key As String, ByVal app As String, ByVal dep As String, ByVal from_machine As String, ByVal to_machine As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String)
            Me.fensavo_report_oee_per_weekAsync(company_id, company_key, app, dep, from_machine, to_machine, start_date, stop_date, username, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based start for the per-week report. The result is delivered through
        ''' fensavo_report_oee_per_weekCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_report_oee_per_weekAsync(ByVal company_id As String, ByVal company_key As String, ByVal app As String, ByVal dep As String, ByVal from_machine As String, ByVal to_machine As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal userState As Object)
            If (Me.fensavo_report_oee_per_weekOperationCompleted Is Nothing) Then
                Me.fensavo_report_oee_per_weekOperationCompleted = AddressOf Me.Onfensavo_report_oee_per_weekOperationCompleted
            End If
            ' Sends the same 9 values, in the same order as the synchronous call, with the cached
            ' delegate as the completion callback.
            Me.InvokeAsync("fensavo_report_oee_per_week", New Object() {company_id, company_key, app, dep, from_machine, to_machine, start_date, stop_date, username}, Me.fensavo_report_oee_per_weekOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion relay for the per-week report. The framework hands this callback an
        ''' InvokeCompletedEventArgs as arg, which is why the cast below holds.
        ''' </summary>
        Private Sub Onfensavo_report_oee_per_weekOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_report_oee_per_weekCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_report_oee_per_weekCompleted(Me, New fensavo_report_oee_per_weekCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parameters, order and types are identical to fensavo_report_oee_per_week. Only the
        ''' operation name and SOAPAction differ, so calling one in place of the other compiles and
        ''' silently requests the other report.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_oee_per_week_2_6_K", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_oee_per_week_2_6_K(ByVal company_id As String, ByVal company_key As String, ByVal app As String, ByVal dep As String, ByVal from_machine As String, ByVal to_machine As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String) As System.Data.DataSet
            ' 9 values in the same order as fensavo_report_oee_per_week, username last.
            Dim results() As Object = Me.Invoke("fensavo_report_oee_per_week_2_6_K", New Object() {company_id, company_key, app, dep, from_machine, to_machine, start_date, stop_date, username})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin half of the IAsyncResult pair for the 2_6_K per-week variant. The name string must
        ''' end in _2_6_K, because the nine arguments alone do not tell this request apart from
        ''' fensavo_report_oee_per_week.
        ''' </summary>
        Public Function Beginfensavo_report_oee_per_week_2_6_K(ByVal company_id As String, ByVal company_key As String, ByVal app As String, ByVal dep As String, ByVal from_machine As String, ByVal to_machine As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_oee_per_week_2_6_K", New Object() {company_id, company_key, app, dep, from_machine, to_machine, start_date, stop_date, username}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half of that pair. Give it only IAsyncResult values returned by
        ''' Beginfensavo_report_oee_per_week_2_6_K.
        ''' </summary>
        Public Function Endfensavo_report_oee_per_week_2_6_K(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_report_oee_per_week_2_6_KAsync(ByVal company_id As String, ByVal company_key As String, ByVal app As String, ByVal dep As String, ByVal from_machine As String, ByVal to_machine As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String)
            Me.fensavo_report_oee_per_week_2_6_KAsync(company_id, company_key, app, dep, from_machine, to_machine, start_date, stop_date, username, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-style start for the 2_6_K variant. Results arrive through
        ''' fensavo_report_oee_per_week_2_6_KCompleted, not through the plain per-week event,
        ''' because each operation has its own delegate and event.
        ''' </summary>
        Public Overloads Sub fensavo_report_oee_per_week_2_6_KAsync(ByVal company_id As String, ByVal company_key As String, ByVal app As String, ByVal dep As String, ByVal from_machine As String, ByVal to_machine As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal userState As Object)
            ' Filled on the first call and then reused for every later call on this proxy
            ' instance.
            If (Me.fensavo_report_oee_per_week_2_6_KOperationCompleted Is Nothing) Then
                Me.fensavo_report_oee_per_week_2_6_KOperationCompleted = AddressOf Me.Onfensavo_report_oee_per_week_2_6_KOperationCompleted
            End If
            Me.InvokeAsync("fensavo_report_oee_per_week_2_6_K", New Object() {company_id, company_key, app, dep, from_machine, to_machine, start_date, stop_date, username}, Me.fensavo_report_oee_per_week_2_6_KOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises fensavo_report_oee_per_week_2_6_KCompleted when a handler is attached, passing
        ''' Results, Error, Cancelled and UserState through unchanged.
        ''' </summary>
        Private Sub Onfensavo_report_oee_per_week_2_6_KOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_report_oee_per_week_2_6_KCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_report_oee_per_week_2_6_KCompleted(Me, New fensavo_report_oee_per_week_2_6_KCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Thirteen-value per-week report filtered by from/to ranges for department, category, zone
        ''' and machine, plus a date range. It has no shift range and no app value, and username
        ''' comes last.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_oee_per_week_department_zone_category", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_oee_per_week_department_zone_category(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String) As System.Data.DataSet
            ' Values 3 to 10 are from/to pairs in the order department, category, zone, machine.
            ' So department_from is 3rd and department_to 4th, and machine_to is 10th. start_date
            ' and stop_date are 11th and 12th, and username is 13th.
            Dim results() As Object = Me.Invoke("fensavo_report_oee_per_week_department_zone_category", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, start_date, stop_date, username})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same 13-value request without blocking. Finish it with
        ''' Endfensavo_report_oee_per_week_department_zone_category.
        ''' </summary>
        Public Function Beginfensavo_report_oee_per_week_department_zone_category(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_oee_per_week_department_zone_category", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, start_date, stop_date, username}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet of that request, or throws the error the request ended with.
        ''' </summary>
        Public Function Endfensavo_report_oee_per_week_department_zone_category(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload without a userState. It forwards with Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_report_oee_per_week_department_zone_categoryAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String)
            Me.fensavo_report_oee_per_week_department_zone_categoryAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, start_date, stop_date, username, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based start. The result is raised through
        ''' fensavo_report_oee_per_week_department_zone_categoryCompleted on the context captured
        ''' here.
        ''' </summary>
        Public Overloads Sub fensavo_report_oee_per_week_department_zone_categoryAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal userState As Object)
            If (Me.fensavo_report_oee_per_week_department_zone_categoryOperationCompleted Is Nothing) Then
                Me.fensavo_report_oee_per_week_department_zone_categoryOperationCompleted = AddressOf Me.Onfensavo_report_oee_per_week_department_zone_categoryOperationCompleted
            End If
            ' Same 13-value order as the synchronous method.
            Me.InvokeAsync("fensavo_report_oee_per_week_department_zone_category", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, start_date, stop_date, username}, Me.fensavo_report_oee_per_week_department_zone_categoryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion relay. Nothing is raised unless a handler is subscribed.
        ''' </summary>
        Private Sub Onfensavo_report_oee_per_week_department_zone_categoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_report_oee_per_week_department_zone_categoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_report_oee_per_week_department_zone_categoryCompleted(Me, New fensavo_report_oee_per_week_department_zone_categoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameter list as fensavo_report_oee_per_week_department_zone_category. Only the
        ''' operation name and SOAPAction differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_oee_per_week_department_zone_category_2_6_K", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_oee_per_week_department_zone_category_2_6_K(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String) As System.Data.DataSet
            ' The 13 values are placed exactly as in
            ' fensavo_report_oee_per_week_department_zone_category. Only this name string selects
            ' the 2_6_K report.
            Dim results() As Object = Me.Invoke("fensavo_report_oee_per_week_department_zone_category_2_6_K", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, start_date, stop_date, username})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin half for the 2_6_K department, zone and category report. It uses the same name
        ''' string as the synchronous method, so the same SOAP layout applies.
        ''' </summary>
        Public Function Beginfensavo_report_oee_per_week_department_zone_category_2_6_K(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_oee_per_week_department_zone_category_2_6_K", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, start_date, stop_date, username}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half. It waits for the matching Begin call and returns its DataSet.
        ''' </summary>
        Public Function Endfensavo_report_oee_per_week_department_zone_category_2_6_K(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub fensavo_report_oee_per_week_department_zone_category_2_6_KAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String)
            Me.fensavo_report_oee_per_week_department_zone_category_2_6_KAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, start_date, stop_date, username, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-style start for the 2_6_K department, zone and category report.
        ''' </summary>
        Public Overloads Sub fensavo_report_oee_per_week_department_zone_category_2_6_KAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal userState As Object)
            ' Created once and reused. A separate field per operation keeps this operation's
            ' completions on its own event.
            If (Me.fensavo_report_oee_per_week_department_zone_category_2_6_KOperationCompleted Is Nothing) Then
                Me.fensavo_report_oee_per_week_department_zone_category_2_6_KOperationCompleted = AddressOf Me.Onfensavo_report_oee_per_week_department_zone_category_2_6_KOperationCompleted
            End If
            Me.InvokeAsync("fensavo_report_oee_per_week_department_zone_category_2_6_K", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, start_date, stop_date, username}, Me.fensavo_report_oee_per_week_department_zone_category_2_6_KOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises fensavo_report_oee_per_week_department_zone_category_2_6_KCompleted with the
        ''' unpacked completion data, or does nothing when there are no subscribers.
        ''' </summary>
        Private Sub Onfensavo_report_oee_per_week_department_zone_category_2_6_KOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_report_oee_per_week_department_zone_category_2_6_KCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_report_oee_per_week_department_zone_category_2_6_KCompleted(Me, New fensavo_report_oee_per_week_department_zone_category_2_6_KCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fifteen-value stop list. The first 12 values sit in the same places as in the
        ''' department, zone and category per-week call, followed by part_no and stop_reason, then
        ''' username.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_stop_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_stop_list(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal part_no As String, ByVal stop_reason As String, ByVal username As String) As System.Data.DataSet
            ' Worked positions: part_no is 13th and stop_reason 14th, so username moves from 13th
            ' in the per-week department, zone and category call to 15th here. Both extra filters
            ' are plain strings passed on without checks.
            Dim results() As Object = Me.Invoke("fensavo_report_stop_list", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, start_date, stop_date, part_no, stop_reason, username})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the 15-value stop-list request without blocking. Complete it with
        ''' Endfensavo_report_stop_list.
        ''' </summary>
        Public Function Beginfensavo_report_stop_list(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal part_no As String, ByVal stop_reason As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_stop_list", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, start_date, stop_date, part_no, stop_reason, username}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until that request ends, then returns the first result as a DataSet or throws the
        ''' failure.
        ''' </summary>
        Public Function Endfensavo_report_stop_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload without a userState. It forwards with Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_report_stop_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal part_no As String, ByVal stop_reason As String, ByVal username As String)
            Me.fensavo_report_stop_listAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, start_date, stop_date, part_no, stop_reason, username, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based start. Results arrive through fensavo_report_stop_listCompleted on the
        ''' synchronization context current at this call.
        ''' </summary>
        Public Overloads Sub fensavo_report_stop_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal part_no As String, ByVal stop_reason As String, ByVal username As String, ByVal userState As Object)
            If (Me.fensavo_report_stop_listOperationCompleted Is Nothing) Then
                Me.fensavo_report_stop_listOperationCompleted = AddressOf Me.Onfensavo_report_stop_listOperationCompleted
            End If
            ' Same 15-value order as the synchronous stop-list call.
            Me.InvokeAsync("fensavo_report_stop_list", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, start_date, stop_date, part_no, stop_reason, username}, Me.fensavo_report_stop_listOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion relay for the stop list. It does nothing when no handler is attached.
        ''' </summary>
        Private Sub Onfensavo_report_stop_listOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_report_stop_listCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_report_stop_listCompleted(Me, New fensavo_report_stop_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Stop-list request with a shift range added, which makes 17 values instead of 15.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_stop_list_3_0_G", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_stop_list_3_0_G(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal part_no As String, ByVal stop_reason As String, ByVal username As String) As System.Data.DataSet
            ' 17 values. shift_from is 11th and shift_to 12th, so start_date moves from 11th to
            ' 13th, and part_no, stop_reason and username become 15th, 16th and 17th. Reusing a
            ' 15-value array from fensavo_report_stop_list here misplaces every value from the
            ' 11th on.
            Dim results() As Object = Me.Invoke("fensavo_report_stop_list_3_0_G", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, part_no, stop_reason, username})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin half for the 17-value stop list. The array repeats the synchronous order, with
        ''' shift_from and shift_to 11th and 12th.
        ''' </summary>
        Public Function Beginfensavo_report_stop_list_3_0_G(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal part_no As String, ByVal stop_reason As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_stop_list_3_0_G", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, part_no, stop_reason, username}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half of that pair. It returns the DataSet or throws the error of the call.
        ''' </summary>
        Public Function Endfensavo_report_stop_list_3_0_G(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub fensavo_report_stop_list_3_0_GAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal part_no As String, ByVal stop_reason As String, ByVal username As String)
            Me.fensavo_report_stop_list_3_0_GAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, part_no, stop_reason, username, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based start for the 3_0_G stop list. Completion is raised through
        ''' fensavo_report_stop_list_3_0_GCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_report_stop_list_3_0_GAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal part_no As String, ByVal stop_reason As String, ByVal username As String, ByVal userState As Object)
            ' Built on the first call, then reused.
            If (Me.fensavo_report_stop_list_3_0_GOperationCompleted Is Nothing) Then
                Me.fensavo_report_stop_list_3_0_GOperationCompleted = AddressOf Me.Onfensavo_report_stop_list_3_0_GOperationCompleted
            End If
            ' 17 values, in the same order as the synchronous method.
            Me.InvokeAsync("fensavo_report_stop_list_3_0_G", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, part_no, stop_reason, username}, Me.fensavo_report_stop_list_3_0_GOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion relay for the 3_0_G stop list. Nothing is raised when no handler is attached.
        ''' </summary>
        Private Sub Onfensavo_report_stop_list_3_0_GOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_report_stop_list_3_0_GCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_report_stop_list_3_0_GCompleted(Me, New fensavo_report_stop_list_3_0_GCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same 17 parameters, in the same order, as fensavo_report_stop_list_3_0_G. Only the
        ''' operation name and SOAPAction differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_stop_list_3_0_M", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_stop_list_3_0_M(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal part_no As String, ByVal stop_reason As String, ByVal username As String) As System.Data.DataSet
            ' 17 values, positioned as in fensavo_report_stop_list_3_0_G.
            Dim results() As Object = Me.Invoke("fensavo_report_stop_list_3_0_M", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, part_no, stop_reason, username})
            ' Blocks the calling thread until the whole reply has been read. results(0) is the
            ' return value, because the method has no ByRef parameters that would add more
            ' elements.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
