' Client-side SOAP proxy members that send requests to a remote web service: one pushes a DataSet
' of changes, one returns a Boolean check for a card number, and the rest fetch DataSets of
' statistics, reports, machines and stop reasons. Most operations here come in three call styles
' that all name the same service method: a blocking call through Invoke, a Begin/End pair over
' BeginInvoke and EndInvoke, and an event-based Async overload pair over InvokeAsync. The Async
' path caches a completion delegate in a per-operation field; InvokeAsync later calls the matching
' On...OperationCompleted method, which wraps the framework's completion data in the operation's
' own event args and raises its Completed event. Each request carries company_id and company_key
' first, then the operation's own arguments in declared order. Option Strict Off lets the untyped
' results array be narrowed with CType at run time.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Private Sub Onfensavo_get_sf98_dataOperationCompleted(ByVal arg As Object)
            ' With no subscriber the result is dropped, including any error. A call started before
            ' a handler is attached therefore fails silently. The test reads the hidden field VB
            ' creates for the fensavo_get_sf98_dataCompleted event.
            If (Not (Me.fensavo_get_sf98_dataCompletedEvent) Is Nothing) Then
                ' The framework hands completion data over as a plain Object. The cast to
                ' InvokeCompletedEventArgs holds only when this method is reached through the
                ' delegate given to InvokeAsync; any other argument type would throw
                ' InvalidCastException here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed on as the whole array, with the return value at index 0, and
                ' Error and Cancelled are forwarded as given. A failed call therefore still raises
                ' the event, and the handler learns of the failure through Error rather than
                ' through an exception thrown from this method.
                RaiseEvent fensavo_get_sf98_dataCompleted(Me, New fensavo_get_sf98_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP action, both namespaces, literal use and wrapped style set here govern the
        ''' message for all three call styles of this operation. Invoke, BeginInvoke and InvokeAsync
        ''' each find this method by the name string they are given, so renaming the method without
        ''' changing those strings breaks every style at once.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_OPC_data", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_OPC_data(ByVal company_id As String, ByVal company_key As String, ByVal dsChanged_data As System.Data.DataSet) As String
            ' The object array is matched to this method's parameters by position, so its order
            ' must stay company_id, company_key, dsChanged_data. The DataSet is serialized into
            ' the request body during this blocking call.
            Dim results() As Object = Me.Invoke("fensavo_update_OPC_data", New Object() {company_id, company_key, dsChanged_data})
            ' With no out parameters, the results array holds only the return value at index 0. A
            ' missing string value arrives as Nothing and is returned as Nothing, so callers
            ' should test for it before using the text.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_OPC_data(ByVal company_id As String, ByVal company_key As String, ByVal dsChanged_data As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking and returns the IAsyncResult at once. The
            ' callback, if given, runs when the response arrives, and asyncState comes back as
            ' AsyncState on that result. The message still follows the attribute on
            ' fensavo_update_OPC_data, which is found by name.
            Return Me.BeginInvoke("fensavo_update_OPC_data", New Object() {company_id, company_key, dsChanged_data}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_OPC_data(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke waits if the call has not yet finished and rethrows any failure here, so
            ' errors from the Begin call surface at End, not at Begin. asyncResult must be the
            ' value returned by the matching Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_OPC_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsChanged_data As System.Data.DataSet)
            ' Forwards with a Nothing userState. Completions of calls started through this
            ' overload therefore cannot be told apart by UserState in the handler.
            Me.fensavo_update_OPC_dataAsync(company_id, company_key, dsChanged_data, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_OPC_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsChanged_data As System.Data.DataSet, ByVal userState As Object)
            ' The completion delegate is created on first use and cached in this field, so each
            ' later Async call of this operation reuses one delegate instead of building a new
            ' one.
            If (Me.fensavo_update_OPC_dataOperationCompleted Is Nothing) Then
                Me.fensavo_update_OPC_dataOperationCompleted = AddressOf Me.Onfensavo_update_OPC_dataOperationCompleted
            End If
            ' InvokeAsync returns at once. When the response or an error arrives, it calls the
            ' cached delegate, which leads to Onfensavo_update_OPC_dataOperationCompleted and then
            ' to the event. Completion is posted through the synchronization context current at
            ' this call, so a handler started from a UI thread runs back on that thread.
            Me.InvokeAsync("fensavo_update_OPC_data", New Object() {company_id, company_key, dsChanged_data}, Me.fensavo_update_OPC_dataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a fensavo_update_OPC_dataAsync call finishes, whatever the outcome: success,
        ''' error or cancellation.
        ''' </summary>
        Private Sub Onfensavo_update_OPC_dataOperationCompleted(ByVal arg As Object)
            ' fensavo_update_OPC_dataCompletedEvent is the hidden backing field of the event.
            ' Testing it first means no event args are built when nobody listens, and the response
            ' is then dropped.
            If (Not (Me.fensavo_update_OPC_dataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_OPC_dataCompleted(Me, New fensavo_update_OPC_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string and the method name must stay in step, because
        ''' fensavo_check_planned_order is also the lookup name used by its Begin and Async members.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_planned_order", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_check_planned_order(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String) As Boolean
            ' strCard_no goes third, after the two company values, matching the declared parameter
            ' order.
            Dim results() As Object = Me.Invoke("fensavo_check_planned_order", New Object() {company_id, company_key, strCard_no})
            ' If results(0) is Nothing, CType yields False instead of throwing. A response with no
            ' value therefore reads as a plain negative answer and cannot be told apart from a
            ' real False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_check_planned_order(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Boolean answer is not available here. It is read by passing this IAsyncResult to
            ' Endfensavo_check_planned_order.
            Return Me.BeginInvoke("fensavo_check_planned_order", New Object() {company_id, company_key, strCard_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_check_planned_order(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same Nothing-to-False rule applies as in the blocking call. Calling End before
            ' the request finishes blocks the calling thread until it completes.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_check_planned_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String)
            Me.fensavo_check_planned_orderAsync(company_id, company_key, strCard_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_check_planned_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal userState As Object)
            ' Each operation keeps its own delegate field, so a delegate is never shared across
            ' operations, and this check stops a new one being built on every call.
            If (Me.fensavo_check_planned_orderOperationCompleted Is Nothing) Then
                Me.fensavo_check_planned_orderOperationCompleted = AddressOf Me.Onfensavo_check_planned_orderOperationCompleted
            End If
            ' userState travels with the request and comes back unchanged as UserState in the
            ' completion event args. For example, passing the card number as userState lets a
            ' caller with several pending checks match each Boolean answer to its card.
            Me.InvokeAsync("fensavo_check_planned_order", New Object() {company_id, company_key, strCard_no}, Me.fensavo_check_planned_orderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the framework's completion into this operation's Boolean-result event. Like the
        ''' other completion methods, it raises nothing when no handler is attached.
        ''' </summary>
        Private Sub Onfensavo_check_planned_orderOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_check_planned_orderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_check_planned_orderCompleted(Me, New fensavo_check_planned_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' intervall is sent as an integer element. No range check happens on this side, so any
        ''' Integer value, including zero or a negative number, reaches the service as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_stop_reason_15_2", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_stop_reason_15_2(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intervall As Integer) As System.Data.DataSet
            ' The Integer is boxed into the object array. The order company_id, company_key,
            ' machine_id, intervall must match the parameter list, because Invoke pairs values by
            ' position.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_stop_reason_15_2", New Object() {company_id, company_key, machine_id, intervall})
            ' A DataSet result passes through CType unchanged. A Nothing result is returned as
            ' Nothing, so callers should check for Nothing before reading its tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_statistics_stop_reason_15_2(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intervall As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same request as the blocking call, but non-blocking. The DataSet is only obtained by
            ' passing the returned IAsyncResult to Endfensavo_get_statistics_stop_reason_15_2.
            Return Me.BeginInvoke("fensavo_get_statistics_stop_reason_15_2", New Object() {company_id, company_key, machine_id, intervall}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_statistics_stop_reason_15_2(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Any SOAP fault or transport failure from the Begin call is thrown here, when End
            ' reads the results.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_stop_reason_15_2Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intervall As Integer)
            ' Supplies Nothing as userState. Use the longer overload when several calls of this
            ' operation may be pending at once and must be told apart.
            Me.fensavo_get_statistics_stop_reason_15_2Async(company_id, company_key, machine_id, intervall, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_stop_reason_15_2Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intervall As Integer, ByVal userState As Object)
            ' Lazily caches the completion delegate, as for the other operations. The field
            ' belongs to this operation only.
            If (Me.fensavo_get_statistics_stop_reason_15_2OperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_stop_reason_15_2OperationCompleted = AddressOf Me.Onfensavo_get_statistics_stop_reason_15_2OperationCompleted
            End If
            ' intervall is boxed into the array at call time, so changing the caller's variable
            ' afterwards does not affect the request already started.
            Me.InvokeAsync("fensavo_get_statistics_stop_reason_15_2", New Object() {company_id, company_key, machine_id, intervall}, Me.fensavo_get_statistics_stop_reason_15_2OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_statistics_stop_reason_15_2OperationCompleted(ByVal arg As Object)
            ' With no handler attached the result is discarded, so subscribe before calling
            ' fensavo_get_statistics_stop_reason_15_2Async.
            If (Not (Me.fensavo_get_statistics_stop_reason_15_2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised on the context captured by InvokeAsync, which is not
                ' necessarily the thread that received the response.
                RaiseEvent fensavo_get_statistics_stop_reason_15_2Completed(Me, New fensavo_get_statistics_stop_reason_15_2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is split over two lines with &amp; and a line continuation. The two
        ''' parts join into one action value, so an edit must keep the join exact, with no added
        ''' spaces.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_stop_reason_start_and_s"& _ 
            "top_date_15_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_stop_reason_start_and_stop_date_15_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String) As System.Data.DataSet
            ' start_date and stop_date are plain strings passed through untouched. Whatever format
            ' the caller builds is what the service receives, and nothing here parses the dates or
            ' checks their order, so a stop_date earlier than start_date is sent as is.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_stop_reason_start_and_stop_date_15_0", New Object() {company_id, company_key, machine_id, start_date, stop_date})
            ' Returns the DataSet as received. A Nothing result stays Nothing after the cast.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_statistics_stop_reason_start_and_stop_date_15_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Carries the same five arguments in the same order as the blocking call. callback and
            ' asyncState are handed to BeginInvoke and are not part of the message.
            Return Me.BeginInvoke("fensavo_get_statistics_stop_reason_start_and_stop_date_15_0", New Object() {company_id, company_key, machine_id, start_date, stop_date}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_statistics_stop_reason_start_and_stop_date_15_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the matching Begin call completes, then returns the DataSet at index 0
            ' or throws the call's failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_stop_reason_start_and_stop_date_15_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String)
            ' Forwards with a Nothing userState to the overload that takes userState.
            Me.fensavo_get_statistics_stop_reason_start_and_stop_date_15_0Async(company_id, company_key, machine_id, start_date, stop_date, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_stop_reason_start_and_stop_date_15_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal userState As Object)
            If (Me.fensavo_get_statistics_stop_reason_start_and_stop_date_15_0OperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_stop_reason_start_and_stop_date_15_0OperationCompleted = AddressOf Me.Onfensavo_get_statistics_stop_reason_start_and_stop_date_15_0OperationCompleted
            End If
            ' Completion flows to
            ' Onfensavo_get_statistics_stop_reason_start_and_stop_date_15_0OperationCompleted
            ' through the delegate cached just above.
            Me.InvokeAsync("fensavo_get_statistics_stop_reason_start_and_stop_date_15_0", New Object() {company_id, company_key, machine_id, start_date, stop_date}, Me.fensavo_get_statistics_stop_reason_start_and_stop_date_15_0OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_statistics_stop_reason_start_and_stop_date_15_0OperationCompleted(ByVal arg As Object)
            ' Raises nothing if no handler is attached at completion time, so a handler added
            ' later never sees this result.
            If (Not (Me.fensavo_get_statistics_stop_reason_start_and_stop_date_15_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_statistics_stop_reason_start_and_stop_date_15_0Completed(Me, New fensavo_get_statistics_stop_reason_start_and_stop_date_15_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Split the same way as the _15_0 action. This operation differs from that one only by the
        ''' trailing bolPareto flag and its own action string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_stop_reason_start_and_s"& _ 
            "top_date_16_1_27", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_stop_reason_start_and_stop_date_16_1_27(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal bolPareto As Boolean) As System.Data.DataSet
            ' bolPareto is sent as a Boolean element after stop_date. The _15_0 and _16_1_27 calls
            ' are distinct service methods, so switching a caller between them changes the action
            ' sent, not just the argument count.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_stop_reason_start_and_stop_date_16_1_27", New Object() {company_id, company_key, machine_id, start_date, stop_date, bolPareto})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_statistics_stop_reason_start_and_stop_date_16_1_27(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal bolPareto As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' bolPareto sits before callback and asyncState, in the same position it takes in the
            ' blocking call.
            Return Me.BeginInvoke("fensavo_get_statistics_stop_reason_start_and_stop_date_16_1_27", New Object() {company_id, company_key, machine_id, start_date, stop_date, bolPareto}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_statistics_stop_reason_start_and_stop_date_16_1_27(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As with the other DataSet operations, a Nothing result is returned as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_stop_reason_start_and_stop_date_16_1_27Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal bolPareto As Boolean)
            ' Both Async overloads require bolPareto; only userState defaults to Nothing.
            Me.fensavo_get_statistics_stop_reason_start_and_stop_date_16_1_27Async(company_id, company_key, machine_id, start_date, stop_date, bolPareto, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_stop_reason_start_and_stop_date_16_1_27Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal bolPareto As Boolean, ByVal userState As Object)
            If (Me.fensavo_get_statistics_stop_reason_start_and_stop_date_16_1_27OperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_stop_reason_start_and_stop_date_16_1_27OperationCompleted = AddressOf Me.Onfensavo_get_statistics_stop_reason_start_and_stop_date_16_1_27OperationCompleted
            End If
            ' The six service arguments are packed in declared order, and userState is kept apart
            ' from them for the completion event.
            Me.InvokeAsync("fensavo_get_statistics_stop_reason_start_and_stop_date_16_1_27", New Object() {company_id, company_key, machine_id, start_date, stop_date, bolPareto}, Me.fensavo_get_statistics_stop_reason_start_and_stop_date_16_1_27OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_statistics_stop_reason_start_and_stop_date_16_1_27OperationCompleted(ByVal arg As Object)
            ' Checks the event's backing field, so a call made with no subscriber finishes without
            ' raising anything.
            If (Not (Me.fensavo_get_statistics_stop_reason_start_and_stop_date_16_1_27CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_statistics_stop_reason_start_and_stop_date_16_1_27Completed(Me, New fensavo_get_statistics_stop_reason_start_and_stop_date_16_1_27CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' choice and dep_machine are plain strings to this proxy. Their allowed values are decided
        ''' by the service and are not checked here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_run_time_15_2", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_run_time_15_2(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As String, ByVal stop_date As String) As System.Data.DataSet
            ' Six arguments go in declared order: company_id, company_key, choice, dep_machine,
            ' start_date, stop_date. Swapping the two date strings would silently send a reversed
            ' range, since both are strings.
            Dim results() As Object = Me.Invoke("fensavo_report_run_time_15_2", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_report_run_time_15_2(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As String, ByVal stop_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking form. Read the report DataSet with Endfensavo_report_run_time_15_2,
            ' using the returned IAsyncResult.
            Return Me.BeginInvoke("fensavo_report_run_time_15_2", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_report_run_time_15_2(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A Nothing result is returned as Nothing; any failure of the call has already been
            ' thrown by EndInvoke.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_run_time_15_2Async(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As String, ByVal stop_date As String)
            Me.fensavo_report_run_time_15_2Async(company_id, company_key, choice, dep_machine, start_date, stop_date, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_run_time_15_2Async(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As String, ByVal stop_date As String, ByVal userState As Object)
            If (Me.fensavo_report_run_time_15_2OperationCompleted Is Nothing) Then
                Me.fensavo_report_run_time_15_2OperationCompleted = AddressOf Me.Onfensavo_report_run_time_15_2OperationCompleted
            End If
            ' userState is returned in the completion event args, so a caller running several
            ' reports at once can tag each by passing, for example, its choice value.
            Me.InvokeAsync("fensavo_report_run_time_15_2", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date}, Me.fensavo_report_run_time_15_2OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_run_time_15_2OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_report_run_time_15_2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The report DataSet reaches the handler inside the results array passed to the
                ' event args.
                RaiseEvent fensavo_report_run_time_15_2Completed(Me, New fensavo_report_run_time_15_2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' chart_today is a string rather than a date, so its content is whatever the caller
        ''' formats and is not validated here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_stop_reason_today_15_2", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_stop_reason_today_15_2(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal chart_today As String) As System.Data.DataSet
            ' Arguments go in the order company_id, company_key, machine_id, chart_today to match
            ' the parameter list.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_stop_reason_today_15_2", New Object() {company_id, company_key, machine_id, chart_today})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_statistics_stop_reason_today_15_2(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal chart_today As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the request without blocking. The result is read through
            ' Endfensavo_get_statistics_stop_reason_today_15_2.
            Return Me.BeginInvoke("fensavo_get_statistics_stop_reason_today_15_2", New Object() {company_id, company_key, machine_id, chart_today}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_statistics_stop_reason_today_15_2(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_stop_reason_today_15_2Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal chart_today As String)
            ' Forwards with a Nothing userState.
            Me.fensavo_get_statistics_stop_reason_today_15_2Async(company_id, company_key, machine_id, chart_today, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_stop_reason_today_15_2Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal chart_today As String, ByVal userState As Object)
            If (Me.fensavo_get_statistics_stop_reason_today_15_2OperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_stop_reason_today_15_2OperationCompleted = AddressOf Me.Onfensavo_get_statistics_stop_reason_today_15_2OperationCompleted
            End If
            ' Completion reaches Onfensavo_get_statistics_stop_reason_today_15_2OperationCompleted
            ' through the delegate cached just above.
            Me.InvokeAsync("fensavo_get_statistics_stop_reason_today_15_2", New Object() {company_id, company_key, machine_id, chart_today}, Me.fensavo_get_statistics_stop_reason_today_15_2OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_statistics_stop_reason_today_15_2OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_statistics_stop_reason_today_15_2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_statistics_stop_reason_today_15_2Completed(Me, New fensavo_get_statistics_stop_reason_today_15_2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is split mid-name, between the trailing underscore and 27. The joined
        ''' value must match the service's action exactly, with nothing inserted at the join.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_stop_reason_today_16_1_"& _ 
            "27", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_stop_reason_today_16_1_27(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal chart_today As String, ByVal bolPareto_sorted As Boolean) As System.Data.DataSet
            ' bolPareto_sorted follows chart_today as the fifth argument. It is a Boolean, so it
            ' is always sent with a value, False if the caller passes nothing else.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_stop_reason_today_16_1_27", New Object() {company_id, company_key, machine_id, chart_today, bolPareto_sorted})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_statistics_stop_reason_today_16_1_27(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal chart_today As String, ByVal bolPareto_sorted As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same five arguments as the blocking call, followed by callback and asyncState.
            Return Me.BeginInvoke("fensavo_get_statistics_stop_reason_today_16_1_27", New Object() {company_id, company_key, machine_id, chart_today, bolPareto_sorted}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_statistics_stop_reason_today_16_1_27(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Waits for completion if needed and returns the DataSet at index 0 or rethrows the
            ' call's failure.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_stop_reason_today_16_1_27Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal chart_today As String, ByVal bolPareto_sorted As Boolean)
            ' Forwards with a Nothing userState; bolPareto_sorted must still be given.
            Me.fensavo_get_statistics_stop_reason_today_16_1_27Async(company_id, company_key, machine_id, chart_today, bolPareto_sorted, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_stop_reason_today_16_1_27Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal chart_today As String, ByVal bolPareto_sorted As Boolean, ByVal userState As Object)
            If (Me.fensavo_get_statistics_stop_reason_today_16_1_27OperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_stop_reason_today_16_1_27OperationCompleted = AddressOf Me.Onfensavo_get_statistics_stop_reason_today_16_1_27OperationCompleted
            End If
            ' The Boolean is boxed into the array when this call is made, so the sorting choice is
            ' fixed for this request.
            Me.InvokeAsync("fensavo_get_statistics_stop_reason_today_16_1_27", New Object() {company_id, company_key, machine_id, chart_today, bolPareto_sorted}, Me.fensavo_get_statistics_stop_reason_today_16_1_27OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_statistics_stop_reason_today_16_1_27OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_statistics_stop_reason_today_16_1_27CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a handler exists at completion time; otherwise the sorted
                ' DataSet is dropped.
                RaiseEvent fensavo_get_statistics_stop_reason_today_16_1_27Completed(Me, New fensavo_get_statistics_stop_reason_today_16_1_27CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' strSorting is passed through unchanged as the third argument. Any ordering it asks for
        ''' is applied by the service, not by this proxy.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_quick_touch_get_machines", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_quick_touch_get_machines(ByVal company_id As String, ByVal company_key As String, ByVal strSorting As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("fensavo_quick_touch_get_machines", New Object() {company_id, company_key, strSorting})
            ' Returns the DataSet of machines as received, or Nothing if the response carried
            ' none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_quick_touch_get_machines(ByVal company_id As String, ByVal company_key As String, ByVal strSorting As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking form of fensavo_quick_touch_get_machines. Its message is built from
            ' that method's attribute, which is found by name.
            Return Me.BeginInvoke("fensavo_quick_touch_get_machines", New Object() {company_id, company_key, strSorting}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_quick_touch_get_machines(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' EndInvoke rethrows any failure of the call, so a failed request surfaces here as an
            ' exception.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_quick_touch_get_machinesAsync(ByVal company_id As String, ByVal company_key As String, ByVal strSorting As String)
            ' Forwards with a Nothing userState to the overload that takes userState.
            Me.fensavo_quick_touch_get_machinesAsync(company_id, company_key, strSorting, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_quick_touch_get_machinesAsync(ByVal company_id As String, ByVal company_key As String, ByVal strSorting As String, ByVal userState As Object)
            If (Me.fensavo_quick_touch_get_machinesOperationCompleted Is Nothing) Then
                Me.fensavo_quick_touch_get_machinesOperationCompleted = AddressOf Me.Onfensavo_quick_touch_get_machinesOperationCompleted
            End If
            ' InvokeAsync returns at once. The result arrives later through the cached delegate
            ' and Onfensavo_quick_touch_get_machinesOperationCompleted.
            Me.InvokeAsync("fensavo_quick_touch_get_machines", New Object() {company_id, company_key, strSorting}, Me.fensavo_quick_touch_get_machinesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_quick_touch_get_machinesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_quick_touch_get_machinesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives the whole results array along with Error, Cancelled and the
                ' caller's UserState.
                RaiseEvent fensavo_quick_touch_get_machinesCompleted(Me, New fensavo_quick_touch_get_machinesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is split inside the word machine, between "machin" and "e". The joined
        ''' value must match the service's action exactly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_quick_touch_get_stop_reasons_by_machin"& _ 
            "e", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_quick_touch_get_stop_reasons_by_machine(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strStop_category As String) As System.Data.DataSet
            ' strMachine_id and strStop_category follow the two company values in declared order,
            ' so the service pairs them by position.
            Dim results() As Object = Me.Invoke("fensavo_quick_touch_get_stop_reasons_by_machine", New Object() {company_id, company_key, strMachine_id, strStop_category})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_quick_touch_get_stop_reasons_by_machine(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strStop_category As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the request without blocking. Read the DataSet with
            ' Endfensavo_quick_touch_get_stop_reasons_by_machine.
            Return Me.BeginInvoke("fensavo_quick_touch_get_stop_reasons_by_machine", New Object() {company_id, company_key, strMachine_id, strStop_category}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_quick_touch_get_stop_reasons_by_machine(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the stop reasons DataSet at index 0, or Nothing if the response held none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_quick_touch_get_stop_reasons_by_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strStop_category As String)
            ' Forwards with a Nothing userState to the overload that also takes userState, so
            ' completions from this overload cannot be told apart by UserState.
            Me.fensavo_quick_touch_get_stop_reasons_by_machineAsync(company_id, company_key, strMachine_id, strStop_category, Nothing)
        End Sub
        
    End Class
    
End Namespace
