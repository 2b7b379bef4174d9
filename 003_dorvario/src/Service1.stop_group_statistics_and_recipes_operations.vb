' Calls operations of a remote SOAP web service through the SoapHttpClientProtocol base class:
' stop statistics per machine, order stop reasons, shift-based stop groups, a scrap pivot report,
' an internal activity list, current machine status, recipe updates and a client stop chart.
' Operations come in up to three shapes: a blocking call through Invoke, a Begin/End pair over
' BeginInvoke and EndInvoke, and an event-based Async overload pair over InvokeAsync. The Async
' shape lazily stores a completion delegate in a per-operation field. That delegate's handler
' raises a per-operation Completed event carrying the results, error, cancellation flag and user
' state. In every shape the operation name string and the argument array order must match the
' attributed synchronous method, because the base class uses them to build the SOAP body.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global

    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Starts the move-internal-activity call without blocking and returns at once. Hand the
        ''' IAsyncResult to Endfensavo_move_internal_activity to get the Boolean and to see any
        ''' failure.
        ''' </summary>
        Public Function Beginfensavo_move_internal_activity(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal create_date As String, ByVal action_type_id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The five values are packed in the order of the operation's SOAP parameters. The
            ' callback runs when the response arrives, and asyncState comes back untouched as
            ' IAsyncResult.AsyncState.
            Return Me.BeginInvoke("fensavo_move_internal_activity", New Object() {company_id, company_key, record_no, create_date, action_type_id}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Finishes a call begun by Beginfensavo_move_internal_activity, blocking until the
        ''' response is in if it has not arrived yet.
        ''' </summary>
        Public Function Endfensavo_move_internal_activity(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke rethrows here any SOAP fault or transport error from the call, so failures
            ' appear at this point rather than in the Begin method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' results(0) is the operation's single return value; if it were Nothing, CType to
            ' Boolean would give False rather than throw.
            Return CType(results(0),Boolean)
        End Function

        ''' <summary>
        ''' Convenience overload that forwards Nothing as userState, so a Completed handler sees
        ''' UserState = Nothing for calls started this way.
        ''' </summary>
        Public Overloads Sub fensavo_move_internal_activityAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal create_date As String, ByVal action_type_id As Integer)
            Me.fensavo_move_internal_activityAsync(company_id, company_key, record_no, create_date, action_type_id, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based start of the same operation; the Boolean reaches callers through the
        ''' fensavo_move_internal_activityCompleted event instead of a return value.
        ''' </summary>
        Public Overloads Sub fensavo_move_internal_activityAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal create_date As String, ByVal action_type_id As Integer, ByVal userState As Object)
            ' The completion delegate is created on the first Async call and reused by every later
            ' one, so the field is set at most once per instance.
            If (Me.fensavo_move_internal_activityOperationCompleted Is Nothing) Then
                Me.fensavo_move_internal_activityOperationCompleted = AddressOf Me.Onfensavo_move_internal_activityOperationCompleted
            End If
            ' InvokeAsync runs the request in the background and, through the captured
            ' synchronization context, calls the stored delegate on the starting thread's context,
            ' such as a UI thread.
            Me.InvokeAsync("fensavo_move_internal_activity", New Object() {company_id, company_key, record_no, create_date, action_type_id}, Me.fensavo_move_internal_activityOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Runs once per finished Async call, whether it succeeded, failed or was cancelled; arg is
        ''' the InvokeCompletedEventArgs built by the base class.
        ''' </summary>
        Private Sub Onfensavo_move_internal_activityOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, no event args are built and the call's outcome,
            ' including any error, is simply dropped.
            If (Not (Me.fensavo_move_internal_activityCompletedEvent) Is Nothing) Then
                ' The cast matches what InvokeAsync passes to its completion delegate; any other
                ' argument type would throw InvalidCastException here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied as they are into the
                ' operation-specific args type, so a handler must check Error and Cancelled before
                ' using the result.
                RaiseEvent fensavo_move_internal_activityCompleted(Me, New fensavo_move_internal_activityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Binds the method to its remote operation. The first argument, the SOAPAction text, is
        ''' split over two lines with &amp;, so edits must keep the joined string intact. Literal
        ''' use with Wrapped style sends the parameters as child elements of one element named after
        ''' the operation in the request namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_stop_group_start_an"& _ 
            "d_stop_date", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_stop_group_start_and_stop_date(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
            ' Blocking query for one machine between two dates. The Date values are serialized as
            ' XML dateTime, so their Kind (Local, Utc or Unspecified) decides whether an offset, a
            ' Z or neither is written.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_stop_group_start_and_stop_date", New Object() {company_id, company_key, machine_id, start_date, stop_date})
            ' The DataSet is deserialized from the response; if the service sends none, Nothing is
            ' returned and callers must check it before reading Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Begin half of the date-range stop statistics call; each returned IAsyncResult should be
        ''' passed exactly once to the matching End method.
        ''' </summary>
        Public Function Beginfensavo_get_statistics_stop_group_start_and_stop_date(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' No check is made that start_date precedes stop_date; a reversed range goes to the
            ' service unchanged.
            Return Me.BeginInvoke("fensavo_get_statistics_stop_group_start_and_stop_date", New Object() {company_id, company_key, machine_id, start_date, stop_date}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Blocks until the range query is done and rethrows its failure, if any, on the calling
        ''' thread.
        ''' </summary>
        Public Function Endfensavo_get_statistics_stop_group_start_and_stop_date(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same cast as the blocking version, so Nothing stays Nothing and a non-DataSet value
            ' would throw InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Shorter overload; forwarding Nothing as userState means handlers cannot tell such calls
        ''' apart by state.
        ''' </summary>
        Public Overloads Sub fensavo_get_statistics_stop_group_start_and_stop_dateAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date)
            Me.fensavo_get_statistics_stop_group_start_and_stop_dateAsync(company_id, company_key, machine_id, start_date, stop_date, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based range query; the DataSet arrives through
        ''' fensavo_get_statistics_stop_group_start_and_stop_dateCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_get_statistics_stop_group_start_and_stop_dateAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            ' Lazy, one-time creation of the completion delegate, as in the other Async methods of
            ' this class.
            If (Me.fensavo_get_statistics_stop_group_start_and_stop_dateOperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_stop_group_start_and_stop_dateOperationCompleted = AddressOf Me.Onfensavo_get_statistics_stop_group_start_and_stop_dateOperationCompleted
            End If
            ' The five arguments must stay in the same order as in Invoke and BeginInvoke above,
            ' or the wrong values would land in the SOAP elements.
            Me.InvokeAsync("fensavo_get_statistics_stop_group_start_and_stop_date", New Object() {company_id, company_key, machine_id, start_date, stop_date}, Me.fensavo_get_statistics_stop_group_start_and_stop_dateOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the range query, invoked by the base class after InvokeAsync
        ''' finishes.
        ''' </summary>
        Private Sub Onfensavo_get_statistics_stop_group_start_and_stop_dateOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the finished result is discarded.
            If (Not (Me.fensavo_get_statistics_stop_group_start_and_stop_dateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event sender is this proxy instance, so one handler can serve several
                ' proxies and tell them apart by sender.
                RaiseEvent fensavo_get_statistics_stop_group_start_and_stop_dateCompleted(Me, New fensavo_get_statistics_stop_group_start_and_stop_dateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' SOAP binding for the order stop reason group query; this action string is on one line,
        ''' so it can be compared with the operation name directly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stat_order_stop_reason_group", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_stat_order_stop_reason_group(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal choice As Integer) As System.Data.DataSet
            ' Blocking query by machine and card number. The integer choice is sent as is, with no
            ' range check here, so any value, including zero or a negative one, reaches the
            ' service.
            Dim results() As Object = Me.Invoke("fensavo_get_stat_order_stop_reason_group", New Object() {company_id, company_key, machine_id, card_no, choice})
            ' Returns the first and only result element as a DataSet, or Nothing if the response
            ' held none.
            Return CType(results(0),System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Begin half of the order stop reason query; callback may run on a thread-pool thread, not
        ''' the caller's thread.
        ''' </summary>
        Public Function Beginfensavo_get_stat_order_stop_reason_group(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal choice As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_stat_order_stop_reason_group", New Object() {company_id, company_key, machine_id, card_no, choice}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Ends the order stop reason query; call it once per IAsyncResult, even from inside the
        ''' callback, to collect the result or exception.
        ''' </summary>
        Public Function Endfensavo_get_stat_order_stop_reason_group(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Overload without userState; it delegates to the full overload with Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_get_stat_order_stop_reason_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal choice As Integer)
            Me.fensavo_get_stat_order_stop_reason_groupAsync(company_id, company_key, machine_id, card_no, choice, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based order stop reason query; the DataSet is delivered through
        ''' fensavo_get_stat_order_stop_reason_groupCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_get_stat_order_stop_reason_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal choice As Integer, ByVal userState As Object)
            ' A Nothing field means no Async call of this operation has run yet on this instance.
            If (Me.fensavo_get_stat_order_stop_reason_groupOperationCompleted Is Nothing) Then
                Me.fensavo_get_stat_order_stop_reason_groupOperationCompleted = AddressOf Me.Onfensavo_get_stat_order_stop_reason_groupOperationCompleted
            End If
            ' Argument array order: company id, key, machine id, card number, choice; this matches
            ' the attributed method's parameters.
            Me.InvokeAsync("fensavo_get_stat_order_stop_reason_group", New Object() {company_id, company_key, machine_id, card_no, choice}, Me.fensavo_get_stat_order_stop_reason_groupOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raised on the context captured when the Async call started, so a UI handler can touch
        ''' controls directly.
        ''' </summary>
        Private Sub Onfensavo_get_stat_order_stop_reason_groupOperationCompleted(ByVal arg As Object)
            ' No subscribers means no event args are allocated and the outcome is lost.
            If (Not (Me.fensavo_get_stat_order_stop_reason_groupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_stat_order_stop_reason_groupCompleted(Me, New fensavo_get_stat_order_stop_reason_groupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' SOAP binding for the current-shift stop reason group query. Its action string is split
        ''' mid-word across two lines, so the halves must be rejoined exactly if the string is
        ''' changed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_stop_reason_group_shi"& _ 
            "ft", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_stop_reason_group_shift(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' Only three arguments: company id, key and machine id. Nothing selects a shift here,
            ' so that choice rests entirely with the service.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_stop_reason_group_shift", New Object() {company_id, company_key, machine_id})
            ' The response's first element is cast to DataSet; an empty response yields Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Begin half of the current-shift query; asyncState is not sent to the service and only
        ''' travels with the IAsyncResult.
        ''' </summary>
        Public Function Beginfensavo_get_statistics_stop_reason_group_shift(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_statistics_stop_reason_group_shift", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Blocks for and returns the current-shift DataSet, rethrowing the call's exception if it
        ''' failed.
        ''' </summary>
        Public Function Endfensavo_get_statistics_stop_reason_group_shift(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Three-argument Async overload; userState defaults to Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_get_statistics_stop_reason_group_shiftAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_statistics_stop_reason_group_shiftAsync(company_id, company_key, machine_id, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based current-shift query; results come through
        ''' fensavo_get_statistics_stop_reason_group_shiftCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_get_statistics_stop_reason_group_shiftAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' One delegate per operation is cached, so each operation's completions reach only
            ' that operation's Completed event.
            If (Me.fensavo_get_statistics_stop_reason_group_shiftOperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_stop_reason_group_shiftOperationCompleted = AddressOf Me.Onfensavo_get_statistics_stop_reason_group_shiftOperationCompleted
            End If
            ' The operation name string must equal the one used by Invoke, since the base class
            ' looks up the serialization metadata by it.
            Me.InvokeAsync("fensavo_get_statistics_stop_reason_group_shift", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_statistics_stop_reason_group_shiftOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Turns the base class completion into the typed current-shift Completed event.
        ''' </summary>
        Private Sub Onfensavo_get_statistics_stop_reason_group_shiftOperationCompleted(ByVal arg As Object)
            ' The handler check keeps allocation away when nobody listens.
            If (Not (Me.fensavo_get_statistics_stop_reason_group_shiftCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_statistics_stop_reason_group_shiftCompleted(Me, New fensavo_get_statistics_stop_reason_group_shiftCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' SOAP binding for the historical shift stop reason query; the action text is split across
        ''' two lines with &amp;.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_stop_reason_group_his"& _ 
            "torical_shift", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_stop_reason_group_historical_shift(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal shifts_back As Integer) As System.Data.DataSet
            ' shifts_back is sent unchanged, with no range check, so zero or a negative count goes
            ' to the service as is.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_stop_reason_group_historical_shift", New Object() {company_id, company_key, machine_id, shifts_back})
            ' Returns the first response element as a DataSet; Nothing if absent.
            Return CType(results(0),System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Begin half of the historical shift query; the four arguments follow the blocking
        ''' method's order.
        ''' </summary>
        Public Function Beginfensavo_get_statistics_stop_reason_group_historical_shift(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal shifts_back As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_statistics_stop_reason_group_historical_shift", New Object() {company_id, company_key, machine_id, shifts_back}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Collects the historical shift DataSet or rethrows the failure from the background call.
        ''' </summary>
        Public Function Endfensavo_get_statistics_stop_reason_group_historical_shift(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Overload that supplies Nothing for userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_statistics_stop_reason_group_historical_shiftAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal shifts_back As Integer)
            Me.fensavo_get_statistics_stop_reason_group_historical_shiftAsync(company_id, company_key, machine_id, shifts_back, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based historical shift query; results are delivered through
        ''' fensavo_get_statistics_stop_reason_group_historical_shiftCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_get_statistics_stop_reason_group_historical_shiftAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal shifts_back As Integer, ByVal userState As Object)
            ' Delegate created on first use, then shared by all later historical shift Async calls
            ' on this instance.
            If (Me.fensavo_get_statistics_stop_reason_group_historical_shiftOperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_stop_reason_group_historical_shiftOperationCompleted = AddressOf Me.Onfensavo_get_statistics_stop_reason_group_historical_shiftOperationCompleted
            End If
            ' shifts_back is boxed into the Object array; the serializer writes it as an integer
            ' element.
            Me.InvokeAsync("fensavo_get_statistics_stop_reason_group_historical_shift", New Object() {company_id, company_key, machine_id, shifts_back}, Me.fensavo_get_statistics_stop_reason_group_historical_shiftOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion relay for the historical shift query.
        ''' </summary>
        Private Sub Onfensavo_get_statistics_stop_reason_group_historical_shiftOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the result, error or cancellation is ignored.
            If (Not (Me.fensavo_get_statistics_stop_reason_group_historical_shiftCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_statistics_stop_reason_group_historical_shiftCompleted(Me, New fensavo_get_statistics_stop_reason_group_historical_shiftCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' SOAP binding for the scrap pivot report; this action string fits on one line.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_scrap_pivot_graph_16_1_35", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_scrap_pivot_graph_16_1_35(ByVal company_id As String, ByVal company_key As String, ByVal strDepartment_from As String, ByVal strDepartment_to As String, ByVal strCategory_from As String, ByVal strCategory_to As String, ByVal strZone_from As String, ByVal strZone_to As String, ByVal strMachine_from As String, ByVal strMachine_to As String, ByVal strStart_date As String, ByVal strStop_date As String, ByVal strTool_id_from As String, ByVal strTool_id_to As String, ByVal strScrap_reason_from As String, ByVal strScrap_reason_to As String, ByVal strPart_from As String, ByVal strPart_to As String, ByVal intFrom_shift As Integer, ByVal intTo_shift As Integer) As System.Data.DataSet
            ' Twenty arguments in fixed order: company id and key, then from/to pairs for
            ' department, category, zone and machine, start and stop date strings, from/to pairs
            ' for tool, scrap reason and part, and the from/to shift integers. Dates are plain
            ' strings here, so their format is whatever the caller passes, and no pair is checked
            ' for from ≤ to.
            Dim results() As Object = Me.Invoke("fensavo_report_scrap_pivot_graph_16_1_35", New Object() {company_id, company_key, strDepartment_from, strDepartment_to, strCategory_from, strCategory_to, strZone_from, strZone_to, strMachine_from, strMachine_to, strStart_date, strStop_date, strTool_id_from, strTool_id_to, strScrap_reason_from, strScrap_reason_to, strPart_from, strPart_to, intFrom_shift, intTo_shift})
            ' Returns the report DataSet, or Nothing when the response carries none.
            Return CType(results(0),System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Begin half of the scrap report; callback and asyncState follow the twenty report
        ''' arguments.
        ''' </summary>
        Public Function Beginfensavo_report_scrap_pivot_graph_16_1_35(ByVal company_id As String, ByVal company_key As String, ByVal strDepartment_from As String, ByVal strDepartment_to As String, ByVal strCategory_from As String, ByVal strCategory_to As String, ByVal strZone_from As String, ByVal strZone_to As String, ByVal strMachine_from As String, ByVal strMachine_to As String, ByVal strStart_date As String, ByVal strStop_date As String, ByVal strTool_id_from As String, ByVal strTool_id_to As String, ByVal strScrap_reason_from As String, ByVal strScrap_reason_to As String, ByVal strPart_from As String, ByVal strPart_to As String, ByVal intFrom_shift As Integer, ByVal intTo_shift As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_scrap_pivot_graph_16_1_35", New Object() {company_id, company_key, strDepartment_from, strDepartment_to, strCategory_from, strCategory_to, strZone_from, strZone_to, strMachine_from, strMachine_to, strStart_date, strStop_date, strTool_id_from, strTool_id_to, strScrap_reason_from, strScrap_reason_to, strPart_from, strPart_to, intFrom_shift, intTo_shift}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Ends the scrap report call, blocking if needed and rethrowing any error.
        ''' </summary>
        Public Function Endfensavo_report_scrap_pivot_graph_16_1_35(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Twenty-argument overload that forwards Nothing as the userState.
        ''' </summary>
        Public Overloads Sub fensavo_report_scrap_pivot_graph_16_1_35Async(ByVal company_id As String, ByVal company_key As String, ByVal strDepartment_from As String, ByVal strDepartment_to As String, ByVal strCategory_from As String, ByVal strCategory_to As String, ByVal strZone_from As String, ByVal strZone_to As String, ByVal strMachine_from As String, ByVal strMachine_to As String, ByVal strStart_date As String, ByVal strStop_date As String, ByVal strTool_id_from As String, ByVal strTool_id_to As String, ByVal strScrap_reason_from As String, ByVal strScrap_reason_to As String, ByVal strPart_from As String, ByVal strPart_to As String, ByVal intFrom_shift As Integer, ByVal intTo_shift As Integer)
            Me.fensavo_report_scrap_pivot_graph_16_1_35Async(company_id, company_key, strDepartment_from, strDepartment_to, strCategory_from, strCategory_to, strZone_from, strZone_to, strMachine_from, strMachine_to, strStart_date, strStop_date, strTool_id_from, strTool_id_to, strScrap_reason_from, strScrap_reason_to, strPart_from, strPart_to, intFrom_shift, intTo_shift, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based scrap report; the DataSet reaches callers through
        ''' fensavo_report_scrap_pivot_graph_16_1_35Completed.
        ''' </summary>
        Public Overloads Sub fensavo_report_scrap_pivot_graph_16_1_35Async(ByVal company_id As String, ByVal company_key As String, ByVal strDepartment_from As String, ByVal strDepartment_to As String, ByVal strCategory_from As String, ByVal strCategory_to As String, ByVal strZone_from As String, ByVal strZone_to As String, ByVal strMachine_from As String, ByVal strMachine_to As String, ByVal strStart_date As String, ByVal strStop_date As String, ByVal strTool_id_from As String, ByVal strTool_id_to As String, ByVal strScrap_reason_from As String, ByVal strScrap_reason_to As String, ByVal strPart_from As String, ByVal strPart_to As String, ByVal intFrom_shift As Integer, ByVal intTo_shift As Integer, ByVal userState As Object)
            ' Lazy one-time setup of the completion delegate.
            If (Me.fensavo_report_scrap_pivot_graph_16_1_35OperationCompleted Is Nothing) Then
                Me.fensavo_report_scrap_pivot_graph_16_1_35OperationCompleted = AddressOf Me.Onfensavo_report_scrap_pivot_graph_16_1_35OperationCompleted
            End If
            ' The array here must list the twenty values in the same order as in Invoke and
            ' BeginInvoke; swapping two same-typed string arguments would compile yet send wrong
            ' filters.
            Me.InvokeAsync("fensavo_report_scrap_pivot_graph_16_1_35", New Object() {company_id, company_key, strDepartment_from, strDepartment_to, strCategory_from, strCategory_to, strZone_from, strZone_to, strMachine_from, strMachine_to, strStart_date, strStop_date, strTool_id_from, strTool_id_to, strScrap_reason_from, strScrap_reason_to, strPart_from, strPart_to, intFrom_shift, intTo_shift}, Me.fensavo_report_scrap_pivot_graph_16_1_35OperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion relay for the scrap report.
        ''' </summary>
        Private Sub Onfensavo_report_scrap_pivot_graph_16_1_35OperationCompleted(ByVal arg As Object)
            ' Skips work when no handler listens.
            If (Not (Me.fensavo_report_scrap_pivot_graph_16_1_35CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_report_scrap_pivot_graph_16_1_35Completed(Me, New fensavo_report_scrap_pivot_graph_16_1_35CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' SOAP binding for the internal activity action list; its action text is split mid-name
        ''' across two lines.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_action_list_16_"& _ 
            "1_35", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activity_action_list_16_1_35(ByVal company_id As String, ByVal company_key As String, ByVal show_finished As Boolean, ByVal activity_owner As String, ByVal selection_owner As String, ByVal show_only_open As Boolean, ByVal display_mode As Integer) As System.Data.DataSet
            ' Two Booleans, show_finished and show_only_open, and the integer display_mode are
            ' sent as given. No combination of the two flags is rejected here, so conflicting
            ' values reach the service unchanged.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_action_list_16_1_35", New Object() {company_id, company_key, show_finished, activity_owner, selection_owner, show_only_open, display_mode})
            ' First result element cast to DataSet, or Nothing if missing.
            Return CType(results(0),System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Begin half of the activity list call; it returns immediately with an IAsyncResult.
        ''' </summary>
        Public Function Beginfensavo_get_internal_activity_action_list_16_1_35(ByVal company_id As String, ByVal company_key As String, ByVal show_finished As Boolean, ByVal activity_owner As String, ByVal selection_owner As String, ByVal show_only_open As Boolean, ByVal display_mode As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_internal_activity_action_list_16_1_35", New Object() {company_id, company_key, show_finished, activity_owner, selection_owner, show_only_open, display_mode}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Blocks for and returns the activity list, or rethrows its failure.
        ''' </summary>
        Public Function Endfensavo_get_internal_activity_action_list_16_1_35(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Seven-argument overload; userState defaults to Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_action_list_16_1_35Async(ByVal company_id As String, ByVal company_key As String, ByVal show_finished As Boolean, ByVal activity_owner As String, ByVal selection_owner As String, ByVal show_only_open As Boolean, ByVal display_mode As Integer)
            Me.fensavo_get_internal_activity_action_list_16_1_35Async(company_id, company_key, show_finished, activity_owner, selection_owner, show_only_open, display_mode, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based activity list; the DataSet comes back through
        ''' fensavo_get_internal_activity_action_list_16_1_35Completed.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_action_list_16_1_35Async(ByVal company_id As String, ByVal company_key As String, ByVal show_finished As Boolean, ByVal activity_owner As String, ByVal selection_owner As String, ByVal show_only_open As Boolean, ByVal display_mode As Integer, ByVal userState As Object)
            ' The delegate cache is per instance, so each proxy object sets it up on its own first
            ' call.
            If (Me.fensavo_get_internal_activity_action_list_16_1_35OperationCompleted Is Nothing) Then
                Me.fensavo_get_internal_activity_action_list_16_1_35OperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_action_list_16_1_35OperationCompleted
            End If
            ' Arguments stay in the attributed method's order: id, key, show_finished,
            ' activity_owner, selection_owner, show_only_open, display_mode.
            Me.InvokeAsync("fensavo_get_internal_activity_action_list_16_1_35", New Object() {company_id, company_key, show_finished, activity_owner, selection_owner, show_only_open, display_mode}, Me.fensavo_get_internal_activity_action_list_16_1_35OperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion relay for the activity list.
        ''' </summary>
        Private Sub Onfensavo_get_internal_activity_action_list_16_1_35OperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the finished list is dropped.
            If (Not (Me.fensavo_get_internal_activity_action_list_16_1_35CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_internal_activity_action_list_16_1_35Completed(Me, New fensavo_get_internal_activity_action_list_16_1_35CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' SOAP binding for the current machine status query.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_current_machine_status", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_current_machine_status(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' Blocking status read for one machine; the call holds the calling thread until the
            ' response arrives or fails.
            Dim results() As Object = Me.Invoke("fensavo_get_current_machine_status", New Object() {company_id, company_key, machine_id})
            ' Returns the status DataSet, or Nothing if the service sent none.
            Return CType(results(0),System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Begin half of the status query; suited to polling without blocking the caller.
        ''' </summary>
        Public Function Beginfensavo_get_current_machine_status(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_current_machine_status", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Collects the status DataSet or rethrows the call's exception.
        ''' </summary>
        Public Function Endfensavo_get_current_machine_status(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Three-argument overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_current_machine_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_current_machine_statusAsync(company_id, company_key, machine_id, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based status query; results come through
        ''' fensavo_get_current_machine_statusCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_get_current_machine_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' Lazy one-time delegate creation, shared by all status Async calls on this instance.
            If (Me.fensavo_get_current_machine_statusOperationCompleted Is Nothing) Then
                Me.fensavo_get_current_machine_statusOperationCompleted = AddressOf Me.Onfensavo_get_current_machine_statusOperationCompleted
            End If
            ' Name and argument order mirror the blocking status call above.
            Me.InvokeAsync("fensavo_get_current_machine_status", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_current_machine_statusOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion relay for the status query.
        ''' </summary>
        Private Sub Onfensavo_get_current_machine_statusOperationCompleted(ByVal arg As Object)
            ' No handler means the status result is ignored.
            If (Not (Me.fensavo_get_current_machine_statusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_current_machine_statusCompleted(Me, New fensavo_get_current_machine_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' SOAP binding for the recipe update; unlike the queries, this operation returns a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_recipes", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_recipes(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal recipe_id As String, ByVal part_type_record_link As Integer, ByVal part_no As String, ByVal priority As Integer, ByVal active As Boolean) As String
            ' Eight values in order: id, key, record number, recipe id, part type link, part
            ' number, priority and active flag. None is range-checked here; priority and the link
            ' are passed as plain integers.
            Dim results() As Object = Me.Invoke("fensavo_update_recipes", New Object() {company_id, company_key, record_no, recipe_id, part_type_record_link, part_no, priority, active})
            ' CType to String leaves Nothing as Nothing, so an empty response yields Nothing
            ' rather than an empty string.
            Return CType(results(0),String)
        End Function

        ''' <summary>
        ''' Begin half of the recipe update; the update may already be running on the server before
        ''' End is called.
        ''' </summary>
        Public Function Beginfensavo_update_recipes(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal recipe_id As String, ByVal part_type_record_link As Integer, ByVal part_no As String, ByVal priority As Integer, ByVal active As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_recipes", New Object() {company_id, company_key, record_no, recipe_id, part_type_record_link, part_no, priority, active}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Ends the recipe update and returns the service's String reply, rethrowing any failure.
        ''' </summary>
        Public Function Endfensavo_update_recipes(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function

        ''' <summary>
        ''' Overload of the recipe update with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_update_recipesAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal recipe_id As String, ByVal part_type_record_link As Integer, ByVal part_no As String, ByVal priority As Integer, ByVal active As Boolean)
            Me.fensavo_update_recipesAsync(company_id, company_key, record_no, recipe_id, part_type_record_link, part_no, priority, active, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based recipe update; the reply string comes back through
        ''' fensavo_update_recipesCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_update_recipesAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal recipe_id As String, ByVal part_type_record_link As Integer, ByVal part_no As String, ByVal priority As Integer, ByVal active As Boolean, ByVal userState As Object)
            ' Delegate created once, on the first recipe update Async call.
            If (Me.fensavo_update_recipesOperationCompleted Is Nothing) Then
                Me.fensavo_update_recipesOperationCompleted = AddressOf Me.Onfensavo_update_recipesOperationCompleted
            End If
            ' Argument order must match the blocking recipe update exactly, since several
            ' neighbouring values are Integers that would silently swap.
            Me.InvokeAsync("fensavo_update_recipes", New Object() {company_id, company_key, record_no, recipe_id, part_type_record_link, part_no, priority, active}, Me.fensavo_update_recipesOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion relay for the recipe update.
        ''' </summary>
        Private Sub Onfensavo_update_recipesOperationCompleted(ByVal arg As Object)
            ' If nobody listens, the reply and any error from the update are discarded.
            If (Not (Me.fensavo_update_recipesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_recipesCompleted(Me, New fensavo_update_recipesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' SOAP binding for the client stop chart; only the blocking form is exposed in this class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_client_stop_chart", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_client_stop_chart(ByVal company_id As String, ByVal company_key As String, ByVal object_type As String, ByVal object_id As String, ByVal target_type As String, ByVal interval_type As String, ByVal stop_group_id As String, ByVal stop_reason_id As String) As System.Data.DataSet
            ' All eight arguments are strings, including interval_type and target_type, so no type
            ' check guards their values before sending.
            Dim results() As Object = Me.Invoke("fensavo_get_client_stop_chart", New Object() {company_id, company_key, object_type, object_id, target_type, interval_type, stop_group_id, stop_reason_id})
            ' Returns the chart DataSet, or Nothing when the response holds none.
            Return CType(results(0),System.Data.DataSet)
        End Function

    End Class

End Namespace
