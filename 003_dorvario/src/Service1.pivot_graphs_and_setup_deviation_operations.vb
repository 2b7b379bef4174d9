' Exposes a set of remote SOAP operations as typed Visual Basic calls on a client proxy derived
' from SoapHttpClientProtocol. Most operations come in four forms: a blocking call, a Begin/End
' pair built on IAsyncResult, and a pair of event-based Async overloads whose completion handler
' raises a typed Completed event. Every form passes its arguments as an Object array under the
' operation's name string and reads the reply's first result slot, cast to a DataSet or a Boolean.
' The state the forms share is one lazily created completion delegate per operation and that
' operation's event subscriber list. The Async overload creates the delegate before its first
' request, and the private handler turns the untyped base-class completion into the typed event.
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
        Public Overloads Sub fensavo_get_internal_activity_events_active_16_1_15Async(ByVal company_id As String, ByVal company_key As String, ByVal search_company As String, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal event_type As String, ByVal event_internal_activity_id As Integer, ByVal part_type_id As String)
            ' The short overload passes Nothing as the user state, so the Completed handler cannot
            ' tell this call apart from other calls made without a token, and CancelAsync cannot
            ' pick it out by a token of its own.
            Me.fensavo_get_internal_activity_events_active_16_1_15Async(company_id, company_key, search_company, machine_id, part_no, tool_id, event_type, event_internal_activity_id, part_type_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_internal_activity_events_active_16_1_15Async(ByVal company_id As String, ByVal company_key As String, ByVal search_company As String, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal event_type As String, ByVal event_internal_activity_id As Integer, ByVal part_type_id As String, ByVal userState As Object)
            ' The completion delegate is created on the first Async call and then reused, so every
            ' later call of this operation posts to the same handler and no new delegate is
            ' allocated.
            If (Me.fensavo_get_internal_activity_events_active_16_1_15OperationCompleted Is Nothing) Then
                ' AddressOf binds the handler to this proxy instance, so each pending request
                ' keeps the proxy reachable until its reply is posted back.
                Me.fensavo_get_internal_activity_events_active_16_1_15OperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_events_active_16_1_15OperationCompleted
            End If
            ' InvokeAsync returns at once. The base class sends the request in the background and,
            ' when it ends, posts the delegate with an InvokeCompletedEventArgs through the
            ' synchronization context captured here, so a UI caller gets the event on its own
            ' thread. Keep the nine values in this order, because the position in the array is
            ' matched to the parameter list registered under this operation name.
            Me.InvokeAsync("fensavo_get_internal_activity_events_active_16_1_15", New Object() {company_id, company_key, search_company, machine_id, part_no, tool_id, event_type, event_internal_activity_id, part_type_id}, Me.fensavo_get_internal_activity_events_active_16_1_15OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class calls this as the SendOrPostCallback for each finished Async call of this
        ''' operation and passes the completion data as a plain Object.
        ''' </summary>
        Private Sub Onfensavo_get_internal_activity_events_active_16_1_15OperationCompleted(ByVal arg As Object)
            ' Visual Basic stores an event's subscribers in a hidden field named after the event
            ' plus "Event". Testing that field for Nothing skips building the typed arguments when
            ' nobody listens, and the reply is then dropped.
            If (Not (Me.fensavo_get_internal_activity_events_active_16_1_15CompletedEvent) Is Nothing) Then
                ' The object is converted back to the base-class type so that its Results, Error,
                ' Cancelled and UserState can be copied into the typed arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed as a whole. When the call failed, Error holds the exception,
                ' so a handler should check Error and Cancelled before it uses any result.
                RaiseEvent fensavo_get_internal_activity_events_active_16_1_15Completed(Me, New fensavo_get_internal_activity_events_active_16_1_15CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_setup_time_deviation_16_1_16", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_setup_time_deviation_16_1_16(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal setup_type_from As String, ByVal setup_type_to As String, ByVal deviation_type As String, ByVal allowed_negative_deviation As String, ByVal allowed_positive_deviation As String, ByVal exclude_short_order As Boolean, ByVal strDate_choice As String, ByVal grouping_term As String) As System.Data.DataSet
            ' Invoke blocks until the reply arrives. It builds a wrapped, literal SOAP body with
            ' one element per array entry, and a server fault or transport failure is thrown here
            ' instead of being returned. Nineteen strings and one Boolean are sent without parsing
            ' or range checks on this side, so a start_date later than stop_date, or an empty
            ' deviation bound, goes to the service unchanged.
            Dim results() As Object = Me.Invoke("fensavo_report_setup_time_deviation_16_1_16", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, start_date, stop_date, setup_type_from, setup_type_to, deviation_type, allowed_negative_deviation, allowed_positive_deviation, exclude_short_order, strDate_choice, grouping_term})
            ' Slot 0 holds the deserialized return element. CType to DataSet gives Nothing when
            ' the reply carried no value, so callers should test for Nothing before they read
            ' tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_report_setup_time_deviation_16_1_16(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal setup_type_from As String, ByVal setup_type_to As String, ByVal deviation_type As String, ByVal allowed_negative_deviation As String, ByVal allowed_positive_deviation As String, ByVal exclude_short_order As Boolean, ByVal strDate_choice As String, ByVal grouping_term As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke sends the same twenty values without blocking and returns an
            ' IAsyncResult. If callback is given, it runs when the reply is in, and asyncState can
            ' be read back from IAsyncResult.AsyncState.
            Return Me.BeginInvoke("fensavo_report_setup_time_deviation_16_1_16", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, start_date, stop_date, setup_type_from, setup_type_to, deviation_type, allowed_negative_deviation, allowed_positive_deviation, exclude_short_order, strDate_choice, grouping_term}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_report_setup_time_deviation_16_1_16(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke needs the IAsyncResult that the matching Begin call returned. It waits if
            ' the request is still running and rethrows any exception the request raised, so a
            ' failure here looks the same as one from the blocking form.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The unpacking matches the blocking form, so a Begin/End pair returns the same
            ' DataSet as a direct call with the same arguments.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_setup_time_deviation_16_1_16Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal setup_type_from As String, ByVal setup_type_to As String, ByVal deviation_type As String, ByVal allowed_negative_deviation As String, ByVal allowed_positive_deviation As String, ByVal exclude_short_order As Boolean, ByVal strDate_choice As String, ByVal grouping_term As String)
            ' Forwarding to the userState overload with Nothing keeps a single code path for
            ' registering the completion delegate and starting the call.
            Me.fensavo_report_setup_time_deviation_16_1_16Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, start_date, stop_date, setup_type_from, setup_type_to, deviation_type, allowed_negative_deviation, allowed_positive_deviation, exclude_short_order, strDate_choice, grouping_term, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_setup_time_deviation_16_1_16Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal setup_type_from As String, ByVal setup_type_to As String, ByVal deviation_type As String, ByVal allowed_negative_deviation As String, ByVal allowed_positive_deviation As String, ByVal exclude_short_order As Boolean, ByVal strDate_choice As String, ByVal grouping_term As String, ByVal userState As Object)
            ' The Nothing test makes registration happen once: two Async calls in a row share one
            ' delegate, so each handler attached to the Completed event sees the replies of both.
            If (Me.fensavo_report_setup_time_deviation_16_1_16OperationCompleted Is Nothing) Then
                ' The handler is bound here rather than in a constructor, so a proxy that never
                ' uses the event form never creates this delegate.
                Me.fensavo_report_setup_time_deviation_16_1_16OperationCompleted = AddressOf Me.Onfensavo_report_setup_time_deviation_16_1_16OperationCompleted
            End If
            ' userState is the token that a caller can later pass to CancelAsync, and it comes
            ' back in the Completed arguments. Giving each overlapping call its own object is how
            ' their replies are told apart, because all of them raise the same event.
            Me.InvokeAsync("fensavo_report_setup_time_deviation_16_1_16", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, start_date, stop_date, setup_type_from, setup_type_to, deviation_type, allowed_negative_deviation, allowed_positive_deviation, exclude_short_order, strDate_choice, grouping_term}, Me.fensavo_report_setup_time_deviation_16_1_16OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Connects the untyped completion from the base class to the typed Completed event of the
        ''' deviation report.
        ''' </summary>
        Private Sub Onfensavo_report_setup_time_deviation_16_1_16OperationCompleted(ByVal arg As Object)
            ' With no subscriber the DataSet from the call is discarded, so attach the handler
            ' before calling the Async method to receive it.
            If (Not (Me.fensavo_report_setup_time_deviation_16_1_16CompletedEvent) Is Nothing) Then
                ' The argument is unpacked here only after a subscriber is known to exist, so a
                ' call with no listeners costs no extra allocation.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is True when CancelAsync was called with this call's userState before
                ' the reply arrived, and in that case the result should not be read.
                RaiseEvent fensavo_report_setup_time_deviation_16_1_16Completed(Me, New fensavo_report_setup_time_deviation_16_1_16CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_active_internal_activity_of_type", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_active_internal_activity_of_type(ByVal company_id As String, ByVal company_key As String, ByVal type As String) As System.Data.DataSet
            ' Three strings are sent. The type value has no check on this side, so an empty or
            ' unknown type reaches the service as written.
            Dim results() As Object = Me.Invoke("fensavo_get_active_internal_activity_of_type", New Object() {company_id, company_key, type})
            ' The reply's first slot is cast to a DataSet. A reply with no value yields Nothing,
            ' not an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_active_internal_activity_of_type(ByVal company_id As String, ByVal company_key As String, ByVal type As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The IAsyncResult returned here must be kept and handed to the matching End method,
            ' because that is the only way to get this call's DataSet.
            Return Me.BeginInvoke("fensavo_get_active_internal_activity_of_type", New Object() {company_id, company_key, type}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_active_internal_activity_of_type(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' If the request has not finished yet, this call blocks the current thread until it
            ' has, so calling End right after Begin behaves like the blocking form.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The cast matches the blocking form, so both forms give the same result for the same
            ' input.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_active_internal_activity_of_typeAsync(ByVal company_id As String, ByVal company_key As String, ByVal type As String)
            ' With a Nothing token the call can only be followed through the shared Completed
            ' event, not matched to a specific request.
            Me.fensavo_get_active_internal_activity_of_typeAsync(company_id, company_key, type, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_active_internal_activity_of_typeAsync(ByVal company_id As String, ByVal company_key As String, ByVal type As String, ByVal userState As Object)
            ' The first Async call of this operation creates the delegate, and later calls reuse
            ' it, so this test is False from the second call on.
            If (Me.fensavo_get_active_internal_activity_of_typeOperationCompleted Is Nothing) Then
                ' The delegate targets the private handler just below, which is the only place
                ' this operation's Completed event is raised.
                Me.fensavo_get_active_internal_activity_of_typeOperationCompleted = AddressOf Me.Onfensavo_get_active_internal_activity_of_typeOperationCompleted
            End If
            ' The three values are packed in the same order as in the blocking form. Changing the
            ' order here alone would send type and company_key in the wrong elements.
            Me.InvokeAsync("fensavo_get_active_internal_activity_of_type", New Object() {company_id, company_key, type}, Me.fensavo_get_active_internal_activity_of_typeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished Async call of this operation, on the context that was captured
        ''' when that call started.
        ''' </summary>
        Private Sub Onfensavo_get_active_internal_activity_of_typeOperationCompleted(ByVal arg As Object)
            ' The test uses the hidden event field, so removing the last handler before a reply
            ' arrives makes the reply go unreported.
            If (Not (Me.fensavo_get_active_internal_activity_of_typeCompletedEvent) Is Nothing) Then
                ' The completion data is converted to InvokeCompletedEventArgs so its four parts
                ' can be forwarded.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is returned unchanged, so a handler can compare it by reference with
                ' the token it passed in.
                RaiseEvent fensavo_get_active_internal_activity_of_typeCompleted(Me, New fensavo_get_active_internal_activity_of_typeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_top_work_order_in_timestamp_on_mac" &  _
            "hine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_top_work_order_in_timestamp_on_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal time_stamp As String) As System.Data.DataSet
            ' time_stamp travels as a string, so the caller decides how the moment is written; the
            ' proxy does no date conversion or validation.
            Dim results() As Object = Me.Invoke("fensavo_get_top_work_order_in_timestamp_on_machine", New Object() {company_id, company_key, machine_id, time_stamp})
            ' The reply's first slot becomes the returned DataSet. Whether it holds zero, one or
            ' several rows depends only on the service's reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_top_work_order_in_timestamp_on_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal time_stamp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' machine_id and time_stamp are sent in the same positions as in the blocking form.
            ' This method takes the operation name as a string and keeps no other metadata of its
            ' own.
            Return Me.BeginInvoke("fensavo_get_top_work_order_in_timestamp_on_machine", New Object() {company_id, company_key, machine_id, time_stamp}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_top_work_order_in_timestamp_on_machine(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Passing an IAsyncResult from a different proxy call is not a valid use; End must
            ' pair with the Begin call of this same operation.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The cast to DataSet yields Nothing for an empty reply value, as in every DataSet
            ' operation here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_top_work_order_in_timestamp_on_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal time_stamp As String)
            ' The four-argument overload supplies Nothing as the token and relies on the
            ' five-argument overload for everything else.
            Me.fensavo_get_top_work_order_in_timestamp_on_machineAsync(company_id, company_key, machine_id, time_stamp, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_top_work_order_in_timestamp_on_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal time_stamp As String, ByVal userState As Object)
            ' The lazy check avoids rebuilding the delegate on every call, which matters when this
            ' lookup is polled often for the same machine.
            If (Me.fensavo_get_top_work_order_in_timestamp_on_machineOperationCompleted Is Nothing) Then
                ' Binding to the instance handler ties completion events to this proxy object, so
                ' the subscribers must be on this same instance.
                Me.fensavo_get_top_work_order_in_timestamp_on_machineOperationCompleted = AddressOf Me.Onfensavo_get_top_work_order_in_timestamp_on_machineOperationCompleted
            End If
            ' The request starts in the background and this method returns before any result
            ' exists; the DataSet arrives only through the Completed event.
            Me.InvokeAsync("fensavo_get_top_work_order_in_timestamp_on_machine", New Object() {company_id, company_key, machine_id, time_stamp}, Me.fensavo_get_top_work_order_in_timestamp_on_machineOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Translates the base-class completion into the typed event for the work-order lookup.
        ''' </summary>
        Private Sub Onfensavo_get_top_work_order_in_timestamp_on_machineOperationCompleted(ByVal arg As Object)
            ' Without subscribers the completion is dropped silently, with no exception and no
            ' logging.
            If (Not (Me.fensavo_get_top_work_order_in_timestamp_on_machineCompletedEvent) Is Nothing) Then
                ' InvokeCompletedEventArgs carries the raw Results array along with the error and
                ' cancel flags.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are copied as received, so an exception raised during the
                ' call reaches the handler rather than the caller of the Async method.
                RaiseEvent fensavo_get_top_work_order_in_timestamp_on_machineCompleted(Me, New fensavo_get_top_work_order_in_timestamp_on_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_history_per_day_pivot_graph", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_history_per_day_pivot_graph(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal zone_from As String, ByVal zone_to As String) As System.Data.DataSet
            ' Fourteen strings are sent as from/to pairs plus company fields, shift range and
            ' dates. The proxy does not check that each from value sorts before its to value.
            Dim results() As Object = Me.Invoke("fensavo_report_history_per_day_pivot_graph", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, zone_from, zone_to})
            ' The returned DataSet is passed back exactly as deserialized, with no reshaping for
            ' the pivot graph on this side.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_report_history_per_day_pivot_graph(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal zone_from As String, ByVal zone_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form takes the same fourteen values followed by callback and asyncState,
            ' and the values are packed in the same order as the blocking form.
            Return Me.BeginInvoke("fensavo_report_history_per_day_pivot_graph", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, zone_from, zone_to}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_report_history_per_day_pivot_graph(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke yields the raw results array; any exception that stopped the request is
            ' thrown here, not in the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A reply with no value gives Nothing, so graph code should check the DataSet before
            ' binding to it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_history_per_day_pivot_graphAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal zone_from As String, ByVal zone_to As String)
            ' Forwards with Nothing as the token; two overlapping calls made through this overload
            ' both report to the same event with no token to tell them apart.
            Me.fensavo_report_history_per_day_pivot_graphAsync(company_id, company_key, department_from, department_to, category_from, category_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, zone_from, zone_to, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_history_per_day_pivot_graphAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal zone_from As String, ByVal zone_to As String, ByVal userState As Object)
            ' The delegate field for this operation starts as Nothing and is set on the first
            ' Async call.
            If (Me.fensavo_report_history_per_day_pivot_graphOperationCompleted Is Nothing) Then
                ' Every Async call of the per-day graph report therefore ends in the same private
                ' handler.
                Me.fensavo_report_history_per_day_pivot_graphOperationCompleted = AddressOf Me.Onfensavo_report_history_per_day_pivot_graphOperationCompleted
            End If
            ' The argument order here matches the blocking form: shift_from and shift_to come
            ' before start_date and stop_date, and the zone pair comes last.
            Me.InvokeAsync("fensavo_report_history_per_day_pivot_graph", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, zone_from, zone_to}, Me.fensavo_report_history_per_day_pivot_graphOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class with the completion data of one per-day graph request.
        ''' </summary>
        Private Sub Onfensavo_report_history_per_day_pivot_graphOperationCompleted(ByVal arg As Object)
            ' The subscriber check runs on each completion, so handlers added or removed while a
            ' call is pending take effect for its reply.
            If (Not (Me.fensavo_report_history_per_day_pivot_graphCompletedEvent) Is Nothing) Then
                ' The conversion unwraps the Object that the base class posted.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four values are forwarded in the order that the typed arguments constructor
                ' takes: results, error, cancelled, user state.
                RaiseEvent fensavo_report_history_per_day_pivot_graphCompleted(Me, New fensavo_report_history_per_day_pivot_graphCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_history_work_order_pivot_graph", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_history_work_order_pivot_graph(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal tool_from As String, ByVal tool_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal zone_from As String, ByVal zone_to As String) As System.Data.DataSet
            ' The same fourteen-value shape as the per-day graph, except that tool_from and
            ' tool_to take the place of the shift pair. Mixing up the two operations would send
            ' tool ranges as shifts.
            Dim results() As Object = Me.Invoke("fensavo_report_history_work_order_pivot_graph", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, machine_from, machine_to, tool_from, tool_to, start_date, stop_date, zone_from, zone_to})
            ' The DataSet from slot 0 is returned without change.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_report_history_work_order_pivot_graph(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal tool_from As String, ByVal tool_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal zone_from As String, ByVal zone_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form of the work-order graph keeps the tool pair in ninth and tenth
            ' position, as in the blocking form.
            Return Me.BeginInvoke("fensavo_report_history_work_order_pivot_graph", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, machine_from, machine_to, tool_from, tool_to, start_date, stop_date, zone_from, zone_to}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_report_history_work_order_pivot_graph(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Must be given the IAsyncResult from the matching Begin call; it rethrows any failure
            ' of the background request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The result is cast in the same way as the blocking form, so code can switch between
            ' the two without handling a different type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_history_work_order_pivot_graphAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal tool_from As String, ByVal tool_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal zone_from As String, ByVal zone_to As String)
            ' A call without a token; to cancel a specific graph request later, use the overload
            ' that takes a userState object.
            Me.fensavo_report_history_work_order_pivot_graphAsync(company_id, company_key, department_from, department_to, category_from, category_to, machine_from, machine_to, tool_from, tool_to, start_date, stop_date, zone_from, zone_to, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_history_work_order_pivot_graphAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal tool_from As String, ByVal tool_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal zone_from As String, ByVal zone_to As String, ByVal userState As Object)
            ' The lazy test keeps one delegate for all Async calls of the work-order graph.
            If (Me.fensavo_report_history_work_order_pivot_graphOperationCompleted Is Nothing) Then
                ' The handler is a private method, so the Completed event is the only way outside
                ' code can get at this operation's Async reply.
                Me.fensavo_report_history_work_order_pivot_graphOperationCompleted = AddressOf Me.Onfensavo_report_history_work_order_pivot_graphOperationCompleted
            End If
            ' The arguments are packed in the order of the blocking form, and userState travels
            ' alongside them without being sent to the service.
            Me.InvokeAsync("fensavo_report_history_work_order_pivot_graph", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, machine_from, machine_to, tool_from, tool_to, start_date, stop_date, zone_from, zone_to}, Me.fensavo_report_history_work_order_pivot_graphOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the work-order graph completion to its typed event.
        ''' </summary>
        Private Sub Onfensavo_report_history_work_order_pivot_graphOperationCompleted(ByVal arg As Object)
            ' If nobody is subscribed, the base-class completion ends here without raising
            ' anything.
            If (Not (Me.fensavo_report_history_work_order_pivot_graphCompletedEvent) Is Nothing) Then
                ' The Results, Error, Cancelled and UserState values come from the base-class
                ' arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive this proxy as sender, so one handler can serve several
                ' proxies and tell them apart.
                RaiseEvent fensavo_report_history_work_order_pivot_graphCompleted(Me, New fensavo_report_history_work_order_pivot_graphCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_internal_activity_work_order_in" &  _
            "fo", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_internal_activity_work_order_info(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal part_no As String, ByVal part_type_id As String, ByVal card_no As Integer, ByVal p_order As Integer) As Boolean
            ' record_no, card_no and p_order are Integers, boxed into the array and serialized as
            ' XML integers; part_no and part_type_id go as text. A value of 0 is sent as 0 and is
            ' not treated as missing.
            Dim results() As Object = Me.Invoke("fensavo_update_internal_activity_work_order_info", New Object() {company_id, company_key, record_no, part_no, part_type_id, card_no, p_order})
            ' CType(results(0), Boolean) turns a missing value into False, because Visual Basic
            ' converts Nothing to the type's default. A False here therefore cannot be told apart
            ' from a reply that explicitly said False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_internal_activity_work_order_info(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal part_no As String, ByVal part_type_id As String, ByVal card_no As Integer, ByVal p_order As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form of the update sends the same seven values; the request is already on
            ' its way when this method returns.
            Return Me.BeginInvoke("fensavo_update_internal_activity_work_order_info", New Object() {company_id, company_key, record_no, part_no, part_type_id, card_no, p_order}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_internal_activity_work_order_info(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke throws if the update request failed, so a normal return means a reply was
            ' received, whatever Boolean it carries.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same Nothing-to-False rule as the blocking form applies to the Boolean read
            ' here.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_internal_activity_work_order_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal part_no As String, ByVal part_type_id As String, ByVal card_no As Integer, ByVal p_order As Integer)
            ' Forwards the seven values with Nothing as the token.
            Me.fensavo_update_internal_activity_work_order_infoAsync(company_id, company_key, record_no, part_no, part_type_id, card_no, p_order, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_internal_activity_work_order_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal part_no As String, ByVal part_type_id As String, ByVal card_no As Integer, ByVal p_order As Integer, ByVal userState As Object)
            ' The delegate for the update operation is created once per proxy instance.
            If (Me.fensavo_update_internal_activity_work_order_infoOperationCompleted Is Nothing) Then
                ' It binds the private handler that raises the update's Completed event.
                Me.fensavo_update_internal_activity_work_order_infoOperationCompleted = AddressOf Me.Onfensavo_update_internal_activity_work_order_infoOperationCompleted
            End If
            ' The update is started in the background; its Boolean outcome is known only when the
            ' Completed event fires.
            Me.InvokeAsync("fensavo_update_internal_activity_work_order_info", New Object() {company_id, company_key, record_no, part_no, part_type_id, card_no, p_order}, Me.fensavo_update_internal_activity_work_order_infoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion of one update request from the base class.
        ''' </summary>
        Private Sub Onfensavo_update_internal_activity_work_order_infoOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the Boolean outcome of the update is never seen by the
            ' caller.
            If (Not (Me.fensavo_update_internal_activity_work_order_infoCompletedEvent) Is Nothing) Then
                ' The conversion gives access to the raw results and the error of the update.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler should check Error before it trusts the Boolean, because a failed call
                ' carries no result.
                RaiseEvent fensavo_update_internal_activity_work_order_infoCompleted(Me, New fensavo_update_internal_activity_work_order_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_internal_activity_set_status_on_activit" &  _
            "y_and_checklist", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_internal_activity_set_status_on_activity_and_checklist(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal status As Integer, ByVal employee As String) As Boolean
            ' status is an Integer sent as written and employee is free text; the proxy holds no
            ' list of valid status codes, so range checks rest with the service.
            Dim results() As Object = Me.Invoke("fensavo_internal_activity_set_status_on_activity_and_checklist", New Object() {company_id, company_key, record_no, status, employee})
            ' A reply without a value converts to False, just as in the other Boolean operations
            ' here.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_internal_activity_set_status_on_activity_and_checklist(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal status As Integer, ByVal employee As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form packs record_no, status and employee after the two company fields, as
            ' the blocking form does.
            Return Me.BeginInvoke("fensavo_internal_activity_set_status_on_activity_and_checklist", New Object() {company_id, company_key, record_no, status, employee}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_internal_activity_set_status_on_activity_and_checklist(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' The call blocks until the status update finishes and rethrows any failure it raised.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Nothing in slot 0 becomes False through the Boolean conversion.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_internal_activity_set_status_on_activity_and_checklistAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal status As Integer, ByVal employee As String)
            ' Forwards the five values with Nothing as the token.
            Me.fensavo_internal_activity_set_status_on_activity_and_checklistAsync(company_id, company_key, record_no, status, employee, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_internal_activity_set_status_on_activity_and_checklistAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal status As Integer, ByVal employee As String, ByVal userState As Object)
            ' The delegate for the status operation is created on its first Async call and then
            ' reused.
            If (Me.fensavo_internal_activity_set_status_on_activity_and_checklistOperationCompleted Is Nothing) Then
                ' The bound handler raises only this operation's Completed event.
                Me.fensavo_internal_activity_set_status_on_activity_and_checklistOperationCompleted = AddressOf Me.Onfensavo_internal_activity_set_status_on_activity_and_checklistOperationCompleted
            End If
            ' The five values go in the same order as in the blocking form; userState stays on
            ' this side for matching and cancellation.
            Me.InvokeAsync("fensavo_internal_activity_set_status_on_activity_and_checklist", New Object() {company_id, company_key, record_no, status, employee}, Me.fensavo_internal_activity_set_status_on_activity_and_checklistOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles the completion of one status update posted by the base class.
        ''' </summary>
        Private Sub Onfensavo_internal_activity_set_status_on_activity_and_checklistOperationCompleted(ByVal arg As Object)
            ' Checking the hidden event field avoids building event arguments when nothing is
            ' subscribed.
            If (Not (Me.fensavo_internal_activity_set_status_on_activity_and_checklistCompletedEvent) Is Nothing) Then
                ' The object is converted to reach the four completion values.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers get the raw Results array inside the typed arguments, together with
                ' the Error and Cancelled flags.
                RaiseEvent fensavo_internal_activity_set_status_on_activity_and_checklistCompleted(Me, New fensavo_internal_activity_set_status_on_activity_and_checklistCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_close_old_events", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_close_old_events(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only the two company strings are sent; the DataSet that comes back is whatever the
            ' service returns for this call.
            Dim results() As Object = Me.Invoke("fensavo_close_old_events", New Object() {company_id, company_key})
            ' As with the other DataSet operations, a reply with no value gives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_close_old_events(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form sends the two strings and returns an IAsyncResult right away.
            Return Me.BeginInvoke("fensavo_close_old_events", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_close_old_events(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the request if needed and rethrows its failure; the IAsyncResult must come
            ' from the matching Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The cast gives the same DataSet as the blocking form.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_close_old_eventsAsync(ByVal company_id As String, ByVal company_key As String)
            ' The two-string overload passes Nothing as the token.
            Me.fensavo_close_old_eventsAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_close_old_eventsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The last operation's delegate also starts as Nothing and is set on its first Async
            ' call.
            If (Me.fensavo_close_old_eventsOperationCompleted Is Nothing) Then
                ' Binding the private handler means the Completed event below is raised for each
                ' of these calls that finishes while a handler is attached.
                Me.fensavo_close_old_eventsOperationCompleted = AddressOf Me.Onfensavo_close_old_eventsOperationCompleted
            End If
            ' Only the two strings are serialized; userState is kept by the base class to match
            ' the reply and to support CancelAsync.
            Me.InvokeAsync("fensavo_close_old_events", New Object() {company_id, company_key}, Me.fensavo_close_old_eventsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed event for the final operation once its reply has been posted back.
        ''' </summary>
        Private Sub Onfensavo_close_old_eventsOperationCompleted(ByVal arg As Object)
            ' With no subscriber the returned DataSet is dropped.
            If (Not (Me.fensavo_close_old_eventsCompletedEvent) Is Nothing) Then
                ' The conversion exposes Results, Error, Cancelled and UserState for forwarding.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments carry the same four values, so handlers follow the same
                ' error-first check used by every operation in this class.
                RaiseEvent fensavo_close_old_eventsCompleted(Me, New fensavo_close_old_eventsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
