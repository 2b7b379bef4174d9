' Client-side SOAP proxy methods that call remote operations for production reports, planned
' staffing quantity, message group users, a connection check, shift handover reports, employee and
' machine login lookups, scrap reason rankings and pivot overviews. An operation can appear in up
' to four forms: a blocking call through Invoke, a Begin/End pair built on BeginInvoke and
' EndInvoke, and two Async overloads built on InvokeAsync that report back through a Completed
' event. Every form packs its arguments into an object array in parameter order, names the
' operation by a string, and reads the reply from element 0 of the returned array. The Async form
' keeps one lazily created callback delegate per operation in a field, and raises its event only
' when a handler is attached.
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
        Public Function Beginfensavo_get_production_report_work_order_finished_work_orders(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal dsMachine_id As System.Data.DataSet, ByVal workorder_from As String, ByVal workorder_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal show_stop_reason As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the finished-work-orders report without blocking. The eighteen values must
            ' stay in this order, because they are matched by position to the parameters of the
            ' attributed method that the string names. shift_from and shift_to go as integers,
            ' while start_date and stop_date go as strings that the proxy never parses. The
            ' dsMachine_id DataSet is serialized into the request body alongside the scalar
            ' filters. Pass the returned IAsyncResult to the matching End method to get the
            ' DataSet or the exception.
            Return Me.BeginInvoke("fensavo_get_production_report_work_order_finished_work_orders", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, shift_from, shift_to, start_date, stop_date, dsMachine_id, workorder_from, workorder_to, machine_id_from, machine_id_to, show_stop_reason}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_production_report_work_order_finished_work_orders(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' If the reply has not arrived yet, EndInvoke waits for it. Any SOAP fault or
            ' transport error from the request is rethrown here, not inside the callback given to
            ' Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 holds the return value. CType throws InvalidCastException if the reply is
            ' not a DataSet, and a null reply comes back as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_production_report_work_order_finished_work_ordersAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal dsMachine_id As System.Data.DataSet, ByVal workorder_from As String, ByVal workorder_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal show_stop_reason As Boolean)
            ' Calls the full overload with userState set to Nothing. Overlapping calls made
            ' through this form can then be told apart in the Completed handler only by the data
            ' they return.
            Me.fensavo_get_production_report_work_order_finished_work_ordersAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, shift_from, shift_to, start_date, stop_date, dsMachine_id, workorder_from, workorder_to, machine_id_from, machine_id_to, show_stop_reason, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_production_report_work_order_finished_work_ordersAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal dsMachine_id As System.Data.DataSet, ByVal workorder_from As String, ByVal workorder_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal show_stop_reason As Boolean, ByVal userState As Object)
            ' The callback delegate is built once per proxy instance and then reused by every
            ' later Async call of this operation. The Is Nothing test keeps later calls from
            ' replacing it.
            If (Me.fensavo_get_production_report_work_order_finished_work_ordersOperationCompleted Is Nothing) Then
                ' Points the delegate at the private handler, which turns the untyped completion
                ' data into this operation's typed event arguments.
                Me.fensavo_get_production_report_work_order_finished_work_ordersOperationCompleted = AddressOf Me.Onfensavo_get_production_report_work_order_finished_work_ordersOperationCompleted
            End If
            ' InvokeAsync returns at once. When the reply or an error arrives, it calls the cached
            ' delegate with an InvokeCompletedEventArgs, and userState is passed through unchanged
            ' so the handler can match the reply to this call.
            Me.InvokeAsync("fensavo_get_production_report_work_order_finished_work_orders", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, shift_from, shift_to, start_date, stop_date, dsMachine_id, workorder_from, workorder_to, machine_id_from, machine_id_to, show_stop_reason}, Me.fensavo_get_production_report_work_order_finished_work_ordersOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for InvokeAsync. The parameter is typed Object because the
        ''' SendOrPostCallback delegate that InvokeAsync takes requires that signature.
        ''' </summary>
        Private Sub Onfensavo_get_production_report_work_order_finished_work_ordersOperationCompleted(ByVal arg As Object)
            ' The hidden CompletedEvent backing field that Visual Basic creates for the event is
            ' Nothing while no handler is attached. In that case the reply, including any error,
            ' is dropped here.
            If (Not (Me.fensavo_get_production_report_work_order_finished_work_ordersCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands this callback an InvokeCompletedEventArgs, so the cast
                ' recovers the results, the error, the cancel flag and the caller's state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array goes into the typed arguments, not just element 0. Error
                ' and Cancelled show whether Results holds a usable reply, so a handler should
                ' look at them first.
                RaiseEvent fensavo_get_production_report_work_order_finished_work_ordersCompleted(Me, New fensavo_get_production_report_work_order_finished_work_ordersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_planned_man_qty", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_planned_man_qty(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal planned_man_qty As Integer) As String
            ' Blocks the calling thread until the service answers or the proxy's Timeout elapses.
            ' The string must name this method, because Invoke reads the SOAP action and
            ' namespaces from the method's SoapDocumentMethodAttribute. planned_man_qty has to
            ' stay fourth in the array to match the parameter order.
            Dim results() As Object = Me.Invoke("fensavo_update_planned_man_qty", New Object() {company_id, company_key, machine_id, planned_man_qty})
            ' The reply is plain text that the proxy does not interpret, so the caller must read
            ' success or failure from the string itself. A null reply becomes Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_planned_man_qty(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal planned_man_qty As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The caller must call Endfensavo_update_planned_man_qty with the returned
            ' IAsyncResult to get the reply and to see any error.
            Return Me.BeginInvoke("fensavo_update_planned_man_qty", New Object() {company_id, company_key, machine_id, planned_man_qty}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_planned_man_qty(ByVal asyncResult As System.IAsyncResult) As String
            ' If the callback given to the Begin method has not fired yet, EndInvoke waits here
            ' until the reply arrives.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same conversion as the blocking call, so both paths return the same value
            ' for the same reply.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_planned_man_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal planned_man_qty As Integer)
            ' With no userState, the event handler has no tag to tell this call apart from other
            ' pending calls of the same operation.
            Me.fensavo_update_planned_man_qtyAsync(company_id, company_key, machine_id, planned_man_qty, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_planned_man_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal planned_man_qty As Integer, ByVal userState As Object)
            ' Created on first use, this field then stays set for the life of the proxy and is
            ' shared by every pending call of this operation.
            If (Me.fensavo_update_planned_man_qtyOperationCompleted Is Nothing) Then
                Me.fensavo_update_planned_man_qtyOperationCompleted = AddressOf Me.Onfensavo_update_planned_man_qtyOperationCompleted
            End If
            ' planned_man_qty is boxed into the array as an Integer and serialized as an XML
            ' integer. The proxy applies no range check, so zero or negative counts reach the
            ' service unchanged.
            Me.InvokeAsync("fensavo_update_planned_man_qty", New Object() {company_id, company_key, machine_id, planned_man_qty}, Me.fensavo_update_planned_man_qtyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This callback applies only to calls started through fensavo_update_planned_man_qtyAsync.
        ''' It is not used for the Begin/End pair.
        ''' </summary>
        Private Sub Onfensavo_update_planned_man_qtyOperationCompleted(ByVal arg As Object)
            ' When no handler is subscribed, the string reply and any Error from the call are
            ' discarded at this test.
            If (Not (Me.fensavo_update_planned_man_qtyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments are built from the same four members as in the other
                ' handlers, so every Completed event carries the reply, the error, the cancel flag
                ' and the caller's state.
                RaiseEvent fensavo_update_planned_man_qtyCompleted(Me, New fensavo_update_planned_man_qtyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_message_group_users_with_use_email", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_message_group_users_with_use_email(ByVal company_id As String, ByVal company_key As String, ByVal message_group As String) As System.Data.DataSet
            ' message_group is sent as the third string after the company id and key. Apart from
            ' these three values, the request carries only the SOAP envelope.
            Dim results() As Object = Me.Invoke("fensavo_get_message_group_users_with_use_email", New Object() {company_id, company_key, message_group})
            ' The DataSet comes back as the service built it. The proxy reads none of its tables,
            ' and an empty result is simply a DataSet without rows.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_message_group_users_with_use_email(ByVal company_id As String, ByVal company_key As String, ByVal message_group As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument array matches the blocking call element for element, so both forms send
            ' identical requests.
            Return Me.BeginInvoke("fensavo_get_message_group_users_with_use_email", New Object() {company_id, company_key, message_group}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_message_group_users_with_use_email(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Errors raised while the request ran surface here as exceptions, not in the
            ' AsyncCallback.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A reply that is not a DataSet makes this cast throw instead of returning a partial
            ' result.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_message_group_users_with_use_emailAsync(ByVal company_id As String, ByVal company_key As String, ByVal message_group As String)
            ' Uses userState Nothing, so a caller who starts several of these lookups at once gets
            ' no tag in the Completed event to tell them apart.
            Me.fensavo_get_message_group_users_with_use_emailAsync(company_id, company_key, message_group, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_message_group_users_with_use_emailAsync(ByVal company_id As String, ByVal company_key As String, ByVal message_group As String, ByVal userState As Object)
            ' Shares the lazy one-time set-up of the other operations, and the stored delegate
            ' serves every later call.
            If (Me.fensavo_get_message_group_users_with_use_emailOperationCompleted Is Nothing) Then
                Me.fensavo_get_message_group_users_with_use_emailOperationCompleted = AddressOf Me.Onfensavo_get_message_group_users_with_use_emailOperationCompleted
            End If
            ' The three values and userState are handed to InvokeAsync, and the cached delegate
            ' receives the outcome.
            Me.InvokeAsync("fensavo_get_message_group_users_with_use_email", New Object() {company_id, company_key, message_group}, Me.fensavo_get_message_group_users_with_use_emailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the message group lookup started through InvokeAsync completes.
        ''' </summary>
        Private Sub Onfensavo_get_message_group_users_with_use_emailOperationCompleted(ByVal arg As Object)
            ' The check guards against raising an event nobody listens to, so a missing
            ' subscription loses the result silently.
            If (Not (Me.fensavo_get_message_group_users_with_use_emailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet is left inside the Results array. The typed event arguments decide
                ' how it is exposed to handlers.
                RaiseEvent fensavo_get_message_group_users_with_use_emailCompleted(Me, New fensavo_get_message_group_users_with_use_emailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_verify_webservice_connection_with_c" &  _
            "ompany", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_verify_webservice_connection_with_company(ByVal company_id As String) As String
            ' Sends a one-element array holding only company_id, and no company_key travels with
            ' this request. The reply is the service's string.
            Dim results() As Object = Me.Invoke("fensavo_verify_webservice_connection_with_company", New Object() {company_id})
            ' The returned text is passed through as is, and a null reply becomes Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_verify_webservice_connection_with_company(ByVal company_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same single-element payload as the blocking form, sent without waiting for the
            ' answer.
            Return Me.BeginInvoke("fensavo_verify_webservice_connection_with_company", New Object() {company_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_verify_webservice_connection_with_company(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke rethrows any failure of the connection check, so a failed check shows up
            ' as an exception rather than as a special string.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The string in element 0 is the whole reply.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_verify_webservice_connection_with_companyAsync(ByVal company_id As String)
            ' Starts the check with no userState, which leaves the event handler without a tag for
            ' this call.
            Me.fensavo_verify_webservice_connection_with_companyAsync(company_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_verify_webservice_connection_with_companyAsync(ByVal company_id As String, ByVal userState As Object)
            ' The delegate is built on the first Async connection check and kept for every later
            ' one on this proxy.
            If (Me.fensavo_verify_webservice_connection_with_companyOperationCompleted Is Nothing) Then
                Me.fensavo_verify_webservice_connection_with_companyOperationCompleted = AddressOf Me.Onfensavo_verify_webservice_connection_with_companyOperationCompleted
            End If
            ' For a single-argument operation, the array still has to be an object array, because
            ' InvokeAsync takes parameters only in that form.
            Me.InvokeAsync("fensavo_verify_webservice_connection_with_company", New Object() {company_id}, Me.fensavo_verify_webservice_connection_with_companyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the Async connection check.
        ''' </summary>
        Private Sub Onfensavo_verify_webservice_connection_with_companyOperationCompleted(ByVal arg As Object)
            ' With no handler attached, neither the reply nor an Error reaches the caller.
            If (Not (Me.fensavo_verify_webservice_connection_with_companyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is set when the check failed on the wire or on the server, and Cancelled
                ' when the call was cancelled.
                RaiseEvent fensavo_verify_webservice_connection_with_companyCompleted(Me, New fensavo_verify_webservice_connection_with_companyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_report_shift_handover_report", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_report_shift_handover_report(ByVal company_id As String, ByVal company_key As String, ByVal from_date As String, ByVal to_date As String, ByVal report_number As Integer) As System.Data.DataSet
            ' from_date and to_date are strings passed through untouched, so their format is
            ' whatever the service parses. report_number follows them as an Integer in the fifth
            ' position.
            Dim results() As Object = Me.Invoke("fensavo_get_report_shift_handover_report", New Object() {company_id, company_key, from_date, to_date, report_number})
            ' CType returns the DataSet or Nothing, and throws if the service sent something else.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_report_shift_handover_report(ByVal company_id As String, ByVal company_key As String, ByVal from_date As String, ByVal to_date As String, ByVal report_number As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same five values in the same order as the blocking form, with callback and
            ' asyncState kept apart from the SOAP payload.
            Return Me.BeginInvoke("fensavo_get_report_shift_handover_report", New Object() {company_id, company_key, from_date, to_date, report_number}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_report_shift_handover_report(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the report arrives if it has not already, then rethrows any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_report_shift_handover_reportAsync(ByVal company_id As String, ByVal company_key As String, ByVal from_date As String, ByVal to_date As String, ByVal report_number As Integer)
            ' The short overload always sends userState Nothing.
            Me.fensavo_get_report_shift_handover_reportAsync(company_id, company_key, from_date, to_date, report_number, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_report_shift_handover_reportAsync(ByVal company_id As String, ByVal company_key As String, ByVal from_date As String, ByVal to_date As String, ByVal report_number As Integer, ByVal userState As Object)
            ' Lazy one-time set-up of the shared completion delegate for the handover report.
            If (Me.fensavo_get_report_shift_handover_reportOperationCompleted Is Nothing) Then
                Me.fensavo_get_report_shift_handover_reportOperationCompleted = AddressOf Me.Onfensavo_get_report_shift_handover_reportOperationCompleted
            End If
            ' The five report arguments go to InvokeAsync exactly as in the blocking call, so both
            ' paths request the same report.
            Me.InvokeAsync("fensavo_get_report_shift_handover_report", New Object() {company_id, company_key, from_date, to_date, report_number}, Me.fensavo_get_report_shift_handover_reportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the Async handover report.
        ''' </summary>
        Private Sub Onfensavo_get_report_shift_handover_reportOperationCompleted(ByVal arg As Object)
            ' A report fetched while no handler is attached is lost at this test.
            If (Not (Me.fensavo_get_report_shift_handover_reportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the raw Results array wrapped together with Error, Cancelled
                ' and the caller's userState.
                RaiseEvent fensavo_get_report_shift_handover_reportCompleted(Me, New fensavo_get_report_shift_handover_reportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_active_employees", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_active_employees(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only the company id and key are sent. The DataSet returned holds whatever tables the
            ' service builds, and the proxy inspects none of them.
            Dim results() As Object = Me.Invoke("fensavo_get_active_employees", New Object() {company_id, company_key})
            ' An empty reply from the service arrives as an empty DataSet or as Nothing, depending
            ' on what was sent back, and the proxy passes either one on.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_active_employees(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The two-element payload matches the blocking call, and callback and asyncState stay
            ' local to the client.
            Return Me.BeginInvoke("fensavo_get_active_employees", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_active_employees(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Any server or network error from this request surfaces here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_active_employeesAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with userState Nothing to the full overload.
            Me.fensavo_get_active_employeesAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_active_employeesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Creates the completion delegate on first use only, so later calls reuse it.
            If (Me.fensavo_get_active_employeesOperationCompleted Is Nothing) Then
                Me.fensavo_get_active_employeesOperationCompleted = AddressOf Me.Onfensavo_get_active_employeesOperationCompleted
            End If
            ' The company id and key are the whole payload, and the cached delegate receives the
            ' outcome.
            Me.InvokeAsync("fensavo_get_active_employees", New Object() {company_id, company_key}, Me.fensavo_get_active_employeesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the Async employee list.
        ''' </summary>
        Private Sub Onfensavo_get_active_employeesOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when there are no subscribers, and the DataSet is then
            ' discarded.
            If (Not (Me.fensavo_get_active_employeesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments keep the order Results, Error, Cancelled, UserState, which
                ' must match their constructor.
                RaiseEvent fensavo_get_active_employeesCompleted(Me, New fensavo_get_active_employeesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_logged_in_employees_in_area", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_logged_in_employees_in_area(ByVal company_id As String, ByVal company_key As String, ByVal area_type As String, ByVal area_name As String) As System.Data.DataSet
            ' area_type and area_name are both free-form strings sent third and fourth. The proxy
            ' does not check that they fit together before sending.
            Dim results() As Object = Me.Invoke("fensavo_get_logged_in_employees_in_area", New Object() {company_id, company_key, area_type, area_name})
            ' The DataSet is returned as the service built it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_logged_in_employees_in_area(ByVal company_id As String, ByVal company_key As String, ByVal area_type As String, ByVal area_name As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same four-element payload as the blocking form, sent without waiting.
            Return Me.BeginInvoke("fensavo_get_logged_in_employees_in_area", New Object() {company_id, company_key, area_type, area_name}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_logged_in_employees_in_area(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the area query to finish and rethrows any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_logged_in_employees_in_areaAsync(ByVal company_id As String, ByVal company_key As String, ByVal area_type As String, ByVal area_name As String)
            ' Uses no userState, so overlapping area queries cannot be told apart by tag.
            Me.fensavo_get_logged_in_employees_in_areaAsync(company_id, company_key, area_type, area_name, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_logged_in_employees_in_areaAsync(ByVal company_id As String, ByVal company_key As String, ByVal area_type As String, ByVal area_name As String, ByVal userState As Object)
            ' One-time creation of the completion delegate for the area query.
            If (Me.fensavo_get_logged_in_employees_in_areaOperationCompleted Is Nothing) Then
                Me.fensavo_get_logged_in_employees_in_areaOperationCompleted = AddressOf Me.Onfensavo_get_logged_in_employees_in_areaOperationCompleted
            End If
            ' Passes the four area arguments and userState to InvokeAsync.
            Me.InvokeAsync("fensavo_get_logged_in_employees_in_area", New Object() {company_id, company_key, area_type, area_name}, Me.fensavo_get_logged_in_employees_in_areaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the Async area query.
        ''' </summary>
        Private Sub Onfensavo_get_logged_in_employees_in_areaOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached.
            If (Not (Me.fensavo_get_logged_in_employees_in_areaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data in this operation's typed event arguments for
                ' subscribers.
                RaiseEvent fensavo_get_logged_in_employees_in_areaCompleted(Me, New fensavo_get_logged_in_employees_in_areaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machines_with_employee_logged_in", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machines_with_employee_logged_in(ByVal company_id As String, ByVal company_key As String, ByVal employee_number As String) As System.Data.DataSet
            ' employee_number is sent as a string, so leading zeros and non-numeric characters
            ' reach the service unchanged.
            Dim results() As Object = Me.Invoke("fensavo_get_machines_with_employee_logged_in", New Object() {company_id, company_key, employee_number})
            ' The returned DataSet is passed on without any check of its rows.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_machines_with_employee_logged_in(ByVal company_id As String, ByVal company_key As String, ByVal employee_number As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same three-element payload as the blocking form.
            Return Me.BeginInvoke("fensavo_get_machines_with_employee_logged_in", New Object() {company_id, company_key, employee_number}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_machines_with_employee_logged_in(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any failure of the machine lookup.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_machines_with_employee_logged_inAsync(ByVal company_id As String, ByVal company_key As String, ByVal employee_number As String)
            ' Forwards with userState Nothing.
            Me.fensavo_get_machines_with_employee_logged_inAsync(company_id, company_key, employee_number, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_machines_with_employee_logged_inAsync(ByVal company_id As String, ByVal company_key As String, ByVal employee_number As String, ByVal userState As Object)
            ' Lazy creation of the completion delegate, shared by all Async calls of this lookup
            ' on this proxy.
            If (Me.fensavo_get_machines_with_employee_logged_inOperationCompleted Is Nothing) Then
                Me.fensavo_get_machines_with_employee_logged_inOperationCompleted = AddressOf Me.Onfensavo_get_machines_with_employee_logged_inOperationCompleted
            End If
            ' employee_number keeps its third position here, as in the blocking and Begin forms.
            Me.InvokeAsync("fensavo_get_machines_with_employee_logged_in", New Object() {company_id, company_key, employee_number}, Me.fensavo_get_machines_with_employee_logged_inOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the Async machine lookup.
        ''' </summary>
        Private Sub Onfensavo_get_machines_with_employee_logged_inOperationCompleted(ByVal arg As Object)
            ' Without subscribers the result and any error are dropped.
            If (Not (Me.fensavo_get_machines_with_employee_logged_inCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive Results, Error, Cancelled and UserState in one typed object.
                RaiseEvent fensavo_get_machines_with_employee_logged_inCompleted(Me, New fensavo_get_machines_with_employee_logged_inCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_n_top_scrap_reasons", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_n_top_scrap_reasons(ByVal company_id As String, ByVal company_key As String, ByVal top_n As Integer, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String) As System.Data.DataSet
            ' top_n goes as an Integer, while from_shift and to_shift here are strings, unlike the
            ' integer shift bounds of the finished-work-orders report. For example, top_n 5 with
            ' shifts "1" to "3" builds the array {company_id, company_key, 5, machine_id,
            ' from_date, to_date, "1", "3", from_part, to_part}. The proxy checks neither the
            ' order of the bounds nor the sign of top_n.
            Dim results() As Object = Me.Invoke("fensavo_get_n_top_scrap_reasons", New Object() {company_id, company_key, top_n, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part})
            ' The DataSet is returned as sent, in whatever row order the service used.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_n_top_scrap_reasons(ByVal company_id As String, ByVal company_key As String, ByVal top_n As Integer, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The ten filter values keep the same positions as in the blocking call, with callback
            ' and asyncState after them.
            Return Me.BeginInvoke("fensavo_get_n_top_scrap_reasons", New Object() {company_id, company_key, top_n, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_n_top_scrap_reasons(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the scrap ranking and rethrows any error from the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_n_top_scrap_reasonsAsync(ByVal company_id As String, ByVal company_key As String, ByVal top_n As Integer, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String)
            ' Forwards all ten filters with userState Nothing.
            Me.fensavo_get_n_top_scrap_reasonsAsync(company_id, company_key, top_n, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_n_top_scrap_reasonsAsync(ByVal company_id As String, ByVal company_key As String, ByVal top_n As Integer, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal userState As Object)
            ' Creates the completion delegate the first time an Async scrap ranking is requested.
            If (Me.fensavo_get_n_top_scrap_reasonsOperationCompleted Is Nothing) Then
                Me.fensavo_get_n_top_scrap_reasonsOperationCompleted = AddressOf Me.Onfensavo_get_n_top_scrap_reasonsOperationCompleted
            End If
            ' Sends the ten filters through InvokeAsync in the same order as the other two forms.
            Me.InvokeAsync("fensavo_get_n_top_scrap_reasons", New Object() {company_id, company_key, top_n, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part}, Me.fensavo_get_n_top_scrap_reasonsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the Async scrap ranking.
        ''' </summary>
        Private Sub Onfensavo_get_n_top_scrap_reasonsOperationCompleted(ByVal arg As Object)
            ' Drops the outcome when no handler is attached.
            If (Not (Me.fensavo_get_n_top_scrap_reasonsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the completion data to subscribers through the typed event arguments.
                RaiseEvent fensavo_get_n_top_scrap_reasonsCompleted(Me, New fensavo_get_n_top_scrap_reasonsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_scrap_pivot_graph_good_qty", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_scrap_pivot_graph_good_qty(ByVal company_id As String, ByVal company_key As String, ByVal username As String) As System.Data.DataSet
            ' Only company id, key and username are sent. Which pivot data comes back is decided
            ' entirely by the service from those three values.
            Dim results() As Object = Me.Invoke("fensavo_report_scrap_pivot_graph_good_qty", New Object() {company_id, company_key, username})
            ' Returns the DataSet or Nothing, and throws if the reply has another type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_report_scrap_pivot_graph_good_qty(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same three values as the blocking call, sent without waiting.
            Return Me.BeginInvoke("fensavo_report_scrap_pivot_graph_good_qty", New Object() {company_id, company_key, username}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_report_scrap_pivot_graph_good_qty(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any failure raised while the pivot request ran.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_scrap_pivot_graph_good_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String)
            ' Forwards with userState Nothing to the full overload.
            Me.fensavo_report_scrap_pivot_graph_good_qtyAsync(company_id, company_key, username, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_scrap_pivot_graph_good_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal userState As Object)
            ' One-time creation of the completion delegate for the pivot request.
            If (Me.fensavo_report_scrap_pivot_graph_good_qtyOperationCompleted Is Nothing) Then
                Me.fensavo_report_scrap_pivot_graph_good_qtyOperationCompleted = AddressOf Me.Onfensavo_report_scrap_pivot_graph_good_qtyOperationCompleted
            End If
            ' Passes the three pivot arguments and userState to InvokeAsync.
            Me.InvokeAsync("fensavo_report_scrap_pivot_graph_good_qty", New Object() {company_id, company_key, username}, Me.fensavo_report_scrap_pivot_graph_good_qtyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the Async pivot request.
        ''' </summary>
        Private Sub Onfensavo_report_scrap_pivot_graph_good_qtyOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler is attached.
            If (Not (Me.fensavo_report_scrap_pivot_graph_good_qtyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers get the raw Results array together with Error, Cancelled and
                ' UserState.
                RaiseEvent fensavo_report_scrap_pivot_graph_good_qtyCompleted(Me, New fensavo_report_scrap_pivot_graph_good_qtyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_pivot_plus_pivot_graph_overview_r" &  _
            "ecord_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_pivot_plus_pivot_graph_overview_record_no(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer) As System.Data.DataSet
            ' The four values go by position, with record_no last as an Integer, and the call
            ' blocks until the reply arrives or Timeout elapses. The string has to keep matching
            ' this method's name so that Invoke finds its SoapDocumentMethodAttribute.
            Dim results() As Object = Me.Invoke("fensavo_get_pivot_plus_pivot_graph_overview_record_no", New Object() {company_id, company_key, username, record_no})
            ' Element 0 is the overview DataSet. A null reply passes through as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
