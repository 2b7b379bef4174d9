' Client-side calls to several SOAP report operations on a remote web service; each call returns a
' System.Data.DataSet. An operation can have up to three call styles. A blocking method calls
' Invoke. A Begin/End pair wraps BeginInvoke and EndInvoke. An Async pair calls InvokeAsync and
' later raises a Completed event through a private handler. In every style, the operation name
' string and the positional argument array must match the SOAP method metadata registered under
' that name. Each operation caches its completion delegate in its own field the first time an
' Async overload runs, and later async calls on the same instance reuse it.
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
        Public Function Beginfensavo_report_time_per_stopreason_graph_3_0_H(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke sends the request without blocking and returns an IAsyncResult, which
            ' must be handed to the matching End method. The 14 values go in the same order as the
            ' operation's parameters: six from/to string pairs, then the two Date bounds. If two
            ' are swapped, they are serialized into the wrong elements and no compile error
            ' appears. The callback runs when the response arrives, and asyncState comes back as
            ' the IAsyncResult's AsyncState.
            Return Me.BeginInvoke("fensavo_report_time_per_stopreason_graph_3_0_H", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_report_time_per_stopreason_graph_3_0_H(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits if the response has not arrived yet. It rethrows any SOAP fault or
            ' transport error raised during the call, so exceptions surface here and not in Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The single return value is at index 0. CType fails with InvalidCastException if the
            ' response holds something other than a DataSet, and Nothing passes through as
            ' Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_time_per_stopreason_graph_3_0_HAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date)
            ' This overload forwards Nothing as userState. The Completed event then carries a
            ' Nothing UserState, and the call cannot be told apart from other calls by a state
            ' object.
            Me.fensavo_report_time_per_stopreason_graph_3_0_HAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_time_per_stopreason_graph_3_0_HAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            ' The completion delegate is created only once per instance. Every later call of this
            ' operation reuses the same SendOrPostCallback instead of allocating a new one.
            If (Me.fensavo_report_time_per_stopreason_graph_3_0_HOperationCompleted Is Nothing) Then
                ' AddressOf binds the handler to this proxy instance. Completions therefore raise
                ' events on the same object the caller subscribed to.
                Me.fensavo_report_time_per_stopreason_graph_3_0_HOperationCompleted = AddressOf Me.Onfensavo_report_time_per_stopreason_graph_3_0_HOperationCompleted
            End If
            ' InvokeAsync returns at once. When the call finishes, the base class posts the cached
            ' callback with an InvokeCompletedEventArgs to the synchronization context captured
            ' when the call started, such as the UI thread in a Windows Forms application.
            ' userState is the value that CancelAsync accepts to cancel this call.
            Me.InvokeAsync("fensavo_report_time_per_stopreason_graph_3_0_H", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, Me.fensavo_report_time_per_stopreason_graph_3_0_HOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler adapts the base class's generic completion data into the typed event
        ''' arguments for this operation. The base class is its only caller, through the cached
        ''' delegate.
        ''' </summary>
        Private Sub Onfensavo_report_time_per_stopreason_graph_3_0_HOperationCompleted(ByVal arg As Object)
            ' CompletedEvent is the hidden backing field Visual Basic creates for the event. When
            ' it is Nothing, no handler is attached, and the cast and the construction of the
            ' arguments are skipped.
            If (Not (Me.fensavo_report_time_per_stopreason_graph_3_0_HCompletedEvent) Is Nothing) Then
                ' The base class passes an InvokeCompletedEventArgs as the Object argument, so
                ' this cast matches what InvokeAsync delivers.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged. Subscribers
                ' must check Error and Cancelled before they use the returned DataSet.
                RaiseEvent fensavo_report_time_per_stopreason_graph_3_0_HCompleted(Me, New fensavo_report_time_per_stopreason_graph_3_0_HCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_time_per_stopreason_2_6_A", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_time_per_stopreason_2_6_A(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
            ' Invoke blocks until the response arrives or an exception is thrown. The
            ' SoapDocumentMethodAttribute above supplies the SOAPAction and the wrapped, literal
            ' message shape. The six values are positional: choice and dep_machine are sent as
            ' plain strings, with no checks on this side.
            Dim results() As Object = Me.Invoke("fensavo_report_time_per_stopreason_2_6_A", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date})
            ' The DataSet is the first and only element of the result array. A wrong type fails in
            ' this cast, not inside Invoke.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_report_time_per_stopreason_2_6_A(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order here must match the blocking method exactly, because all three
            ' call styles serialize against the same operation metadata.
            Return Me.BeginInvoke("fensavo_report_time_per_stopreason_2_6_A", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_report_time_per_stopreason_2_6_A(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Pass only the IAsyncResult that Beginfensavo_report_time_per_stopreason_2_6_A
            ' returned. Errors from the remote call are thrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same extraction as the blocking form: element 0, converted to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_time_per_stopreason_2_6_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date)
            ' The short overload supplies Nothing for userState. Use the long overload to
            ' correlate completions or to cancel a specific call.
            Me.fensavo_report_time_per_stopreason_2_6_AAsync(company_id, company_key, choice, dep_machine, start_date, stop_date, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_time_per_stopreason_2_6_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            ' The delegate for the 2_6_A operation is kept separately from the other operations'
            ' delegates, so each operation completes through its own handler.
            If (Me.fensavo_report_time_per_stopreason_2_6_AOperationCompleted Is Nothing) Then
                Me.fensavo_report_time_per_stopreason_2_6_AOperationCompleted = AddressOf Me.Onfensavo_report_time_per_stopreason_2_6_AOperationCompleted
            End If
            ' The same six values as the blocking call are sent. The result arrives only through
            ' the Completed event, never as a return value.
            Me.InvokeAsync("fensavo_report_time_per_stopreason_2_6_A", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date}, Me.fensavo_report_time_per_stopreason_2_6_AOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler runs on the captured synchronization context. Event handlers for 2_6_A
        ''' therefore run there as well.
        ''' </summary>
        Private Sub Onfensavo_report_time_per_stopreason_2_6_AOperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is attached. With no subscriber,
            ' the completion is dropped silently.
            If (Not (Me.fensavo_report_time_per_stopreason_2_6_ACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A call that failed still raises the event, with Error set. It is not thrown at
                ' the caller of the Async method.
                RaiseEvent fensavo_report_time_per_stopreason_2_6_ACompleted(Me, New fensavo_report_time_per_stopreason_2_6_ACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_time_per_stopreason_graph", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_time_per_stopreason_graph(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
            ' This is the blocking request for the graph operation. It has the same six parameters
            ' in the same order as the 2_6_A operation but a different operation name and
            ' SOAPAction. Passing the wrong name would reach the other report.
            Dim results() As Object = Me.Invoke("fensavo_report_time_per_stopreason_graph", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date})
            ' The return value is read from index 0 and converted to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_report_time_per_stopreason_graph(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The name string must equal the operation name used by the blocking method. If the
            ' two diverge, the base class looks up different metadata, or none.
            Return Me.BeginInvoke("fensavo_report_time_per_stopreason_graph", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_report_time_per_stopreason_graph(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke completes the call started by
            ' Beginfensavo_report_time_per_stopreason_graph. Calling it before completion blocks
            ' the current thread.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The conversion behaves as in the other End methods: a non-DataSet result fails with
            ' InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_time_per_stopreason_graphAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date)
            ' The call is delegated to the full overload with userState set to Nothing.
            Me.fensavo_report_time_per_stopreason_graphAsync(company_id, company_key, choice, dep_machine, start_date, stop_date, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_time_per_stopreason_graphAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            ' The delegate for the graph operation is created on first use and then stored for
            ' reuse.
            If (Me.fensavo_report_time_per_stopreason_graphOperationCompleted Is Nothing) Then
                Me.fensavo_report_time_per_stopreason_graphOperationCompleted = AddressOf Me.Onfensavo_report_time_per_stopreason_graphOperationCompleted
            End If
            ' The request is queued with the cached graph delegate. Completion is reported through
            ' the graph Completed event only.
            Me.InvokeAsync("fensavo_report_time_per_stopreason_graph", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date}, Me.fensavo_report_time_per_stopreason_graphOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The handler turns the generic completion into graph-specific event arguments.
        ''' </summary>
        Private Sub Onfensavo_report_time_per_stopreason_graphOperationCompleted(ByVal arg As Object)
            ' The backing-field check avoids building event arguments when nobody listens.
            If (Not (Me.fensavo_report_time_per_stopreason_graphCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The base class's fields are passed straight into the typed arguments, including
                ' a Cancelled flag that is set when CancelAsync stopped the call.
                RaiseEvent fensavo_report_time_per_stopreason_graphCompleted(Me, New fensavo_report_time_per_stopreason_graphCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_cavity_reduction_in_tool", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_cavity_reduction_in_tool(ByVal company_id As String, ByVal company_key As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal tool_type_from As String, ByVal tool_type_to As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
            ' This is the blocking tool report call. There are two from/to string pairs, for tool
            ' id and for tool type, followed by Date bounds. The XML serializer writes these Date
            ' values in the standard dateTime form.
            Dim results() As Object = Me.Invoke("fensavo_report_cavity_reduction_in_tool", New Object() {company_id, company_key, tool_id_from, tool_id_to, tool_type_from, tool_type_to, start_date, stop_date})
            ' The method returns the DataSet found at index 0 of the response values.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_report_cavity_reduction_in_tool(ByVal company_id As String, ByVal company_key As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal tool_type_from As String, ByVal tool_type_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The eight values are passed in declaration order. The asynchronous request must
            ' carry exactly what the blocking form would send.
            Return Me.BeginInvoke("fensavo_report_cavity_reduction_in_tool", New Object() {company_id, company_key, tool_id_from, tool_id_to, tool_type_from, tool_type_to, start_date, stop_date}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_report_cavity_reduction_in_tool(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke collects the response of the matching Begin call and throws if the remote
            ' call failed.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The result is converted to DataSet. A Nothing response value yields Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_cavity_reduction_in_toolAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal tool_type_from As String, ByVal tool_type_to As String, ByVal start_date As Date, ByVal stop_date As Date)
            ' This convenience form leaves userState as Nothing.
            Me.fensavo_report_cavity_reduction_in_toolAsync(company_id, company_key, tool_id_from, tool_id_to, tool_type_from, tool_type_to, start_date, stop_date, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_cavity_reduction_in_toolAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal tool_type_from As String, ByVal tool_type_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            ' This field holds the callback for the cavity_reduction_in_tool operation. It is
            ' filled only once.
            If (Me.fensavo_report_cavity_reduction_in_toolOperationCompleted Is Nothing) Then
                Me.fensavo_report_cavity_reduction_in_toolOperationCompleted = AddressOf Me.Onfensavo_report_cavity_reduction_in_toolOperationCompleted
            End If
            ' The request starts in the background. The caller learns the outcome only through the
            ' matching Completed event.
            Me.InvokeAsync("fensavo_report_cavity_reduction_in_tool", New Object() {company_id, company_key, tool_id_from, tool_id_to, tool_type_from, tool_type_to, start_date, stop_date}, Me.fensavo_report_cavity_reduction_in_toolOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler runs when the cavity_reduction_in_tool request finishes, succeeds or fails.
        ''' </summary>
        Private Sub Onfensavo_report_cavity_reduction_in_toolOperationCompleted(ByVal arg As Object)
            ' With no subscriber attached, nothing is raised and the completion data is discarded.
            If (Not (Me.fensavo_report_cavity_reduction_in_toolCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array, error, cancellation flag and user state are passed unchanged
                ' to the subscribers.
                RaiseEvent fensavo_report_cavity_reduction_in_toolCompleted(Me, New fensavo_report_cavity_reduction_in_toolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_cavity_reduction_in_tool_15_2_15", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_cavity_reduction_in_tool_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal tool_type_from As String, ByVal tool_type_to As String, ByVal start_date As String, ByVal stop_date As String) As System.Data.DataSet
            ' Unlike the Date-typed tool report, this operation takes start_date and stop_date as
            ' String. They are sent as the exact text given, so the caller decides their format.
            ' No date conversion or validation happens on this side.
            Dim results() As Object = Me.Invoke("fensavo_report_cavity_reduction_in_tool_15_2_15", New Object() {company_id, company_key, tool_id_from, tool_id_to, tool_type_from, tool_type_to, start_date, stop_date})
            ' The DataSet is read from the first response value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_report_cavity_reduction_in_tool_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal tool_type_from As String, ByVal tool_type_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The dates are still strings here. Any formatting must already be applied before this
            ' call.
            Return Me.BeginInvoke("fensavo_report_cavity_reduction_in_tool_15_2_15", New Object() {company_id, company_key, tool_id_from, tool_id_to, tool_type_from, tool_type_to, start_date, stop_date}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_report_cavity_reduction_in_tool_15_2_15(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke blocks until the 15_2_15 tool call is finished, then returns its values or
            ' rethrows its error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The first response value is converted to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_cavity_reduction_in_tool_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal tool_type_from As String, ByVal tool_type_to As String, ByVal start_date As String, ByVal stop_date As String)
            ' The call is forwarded with a Nothing userState, so every completion of this overload
            ' carries the same empty state.
            Me.fensavo_report_cavity_reduction_in_tool_15_2_15Async(company_id, company_key, tool_id_from, tool_id_to, tool_type_from, tool_type_to, start_date, stop_date, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_cavity_reduction_in_tool_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal tool_type_from As String, ByVal tool_type_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal userState As Object)
            ' The 15_2_15 tool operation has its own callback field, separate from the Date-typed
            ' tool operation.
            If (Me.fensavo_report_cavity_reduction_in_tool_15_2_15OperationCompleted Is Nothing) Then
                Me.fensavo_report_cavity_reduction_in_tool_15_2_15OperationCompleted = AddressOf Me.Onfensavo_report_cavity_reduction_in_tool_15_2_15OperationCompleted
            End If
            ' The string dates are sent unchanged in the background request.
            Me.InvokeAsync("fensavo_report_cavity_reduction_in_tool_15_2_15", New Object() {company_id, company_key, tool_id_from, tool_id_to, tool_type_from, tool_type_to, start_date, stop_date}, Me.fensavo_report_cavity_reduction_in_tool_15_2_15OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler wraps the generic completion into this operation's event arguments.
        ''' </summary>
        Private Sub Onfensavo_report_cavity_reduction_in_tool_15_2_15OperationCompleted(ByVal arg As Object)
            ' Building the arguments is skipped when no handler is attached.
            If (Not (Me.fensavo_report_cavity_reduction_in_tool_15_2_15CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive the error and the cancellation state. They must test these
                ' before reading the data.
                RaiseEvent fensavo_report_cavity_reduction_in_tool_15_2_15Completed(Me, New fensavo_report_cavity_reduction_in_tool_15_2_15CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_stopreason_analys", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_stopreason_analys(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal dep_from As String, ByVal dep_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal type_of_date As Integer) As System.Data.DataSet
            ' Here the Date bounds come before the range filters. username is third, and
            ' type_of_date is last as an Integer. The array below follows that order, which
            ' differs from the time-per-stopreason operations, so argument lists cannot be copied
            ' between them.
            Dim results() As Object = Me.Invoke("fensavo_report_stopreason_analys", New Object() {company_id, company_key, username, start_date, stop_date, dep_from, dep_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, type_of_date})
            ' The analysis DataSet is returned from element 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_report_stopreason_analys(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal dep_from As String, ByVal dep_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal type_of_date As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The 16 values are sent in the same order as the blocking form. callback and
            ' asyncState are not part of the request.
            Return Me.BeginInvoke("fensavo_report_stopreason_analys", New Object() {company_id, company_key, username, start_date, stop_date, dep_from, dep_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, type_of_date}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_report_stopreason_analys(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Errors from the analysis request surface here and not in the Begin method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The result is converted to DataSet in the same way as the synchronous call.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_stopreason_analysAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal dep_from As String, ByVal dep_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal type_of_date As Integer)
            ' This overload calls the full Async overload with Nothing as the final userState
            ' argument.
            Me.fensavo_report_stopreason_analysAsync(company_id, company_key, username, start_date, stop_date, dep_from, dep_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, type_of_date, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_stopreason_analysAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal dep_from As String, ByVal dep_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal type_of_date As Integer, ByVal userState As Object)
            ' This callback field belongs to the stopreason_analys operation only.
            If (Me.fensavo_report_stopreason_analysOperationCompleted Is Nothing) Then
                ' The delegate is bound to this instance's handler so the event fires on this
                ' proxy.
                Me.fensavo_report_stopreason_analysOperationCompleted = AddressOf Me.Onfensavo_report_stopreason_analysOperationCompleted
            End If
            ' The request starts without blocking. type_of_date is boxed into the Object array and
            ' serialized as an integer element.
            Me.InvokeAsync("fensavo_report_stopreason_analys", New Object() {company_id, company_key, username, start_date, stop_date, dep_from, dep_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, type_of_date}, Me.fensavo_report_stopreason_analysOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The handler raises the typed Completed event for stopreason_analys.
        ''' </summary>
        Private Sub Onfensavo_report_stopreason_analysOperationCompleted(ByVal arg As Object)
            ' No arguments object is created unless a handler is attached.
            If (Not (Me.fensavo_report_stopreason_analysCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Failure or cancellation is reported through Error and Cancelled, not by
                ' throwing.
                RaiseEvent fensavo_report_stopreason_analysCompleted(Me, New fensavo_report_stopreason_analysCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_stopreason_analys_2_6_G", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_stopreason_analys_2_6_G(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal user_language As String, ByVal system_language As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal type_of_date As Integer) As System.Data.DataSet
            ' This form adds user_language and system_language after username, so the Date bounds
            ' move to positions six and seven. The filter pairs are named department_from and
            ' department_to but sit at the same relative positions as dep_from and dep_to in the
            ' older analysis call.
            Dim results() As Object = Me.Invoke("fensavo_report_stopreason_analys_2_6_G", New Object() {company_id, company_key, username, user_language, system_language, start_date, stop_date, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, type_of_date})
            ' The DataSet is returned from index 0 after a blocking round trip.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_report_stopreason_analys_2_6_G(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal user_language As String, ByVal system_language As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal type_of_date As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' There are 18 positional values. The two language strings must stay directly after
            ' username.
            Return Me.BeginInvoke("fensavo_report_stopreason_analys_2_6_G", New Object() {company_id, company_key, username, user_language, system_language, start_date, stop_date, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, type_of_date}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_report_stopreason_analys_2_6_G(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke finishes the 2_6_G call and throws any remote failure here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The first response value is cast to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_stopreason_analys_2_6_GAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal user_language As String, ByVal system_language As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal type_of_date As Integer)
            ' The full overload is called with a Nothing user state.
            Me.fensavo_report_stopreason_analys_2_6_GAsync(company_id, company_key, username, user_language, system_language, start_date, stop_date, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, type_of_date, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_stopreason_analys_2_6_GAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal user_language As String, ByVal system_language As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal type_of_date As Integer, ByVal userState As Object)
            ' The 2_6_G callback is created once and cached in its own field.
            If (Me.fensavo_report_stopreason_analys_2_6_GOperationCompleted Is Nothing) Then
                Me.fensavo_report_stopreason_analys_2_6_GOperationCompleted = AddressOf Me.Onfensavo_report_stopreason_analys_2_6_GOperationCompleted
            End If
            ' The same 18 values as the blocking call are sent. The outcome arrives only through
            ' the 2_6_G Completed event.
            Me.InvokeAsync("fensavo_report_stopreason_analys_2_6_G", New Object() {company_id, company_key, username, user_language, system_language, start_date, stop_date, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, type_of_date}, Me.fensavo_report_stopreason_analys_2_6_GOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler translates the base class completion into 2_6_G event arguments.
        ''' </summary>
        Private Sub Onfensavo_report_stopreason_analys_2_6_GOperationCompleted(ByVal arg As Object)
            ' The event fires only when the hidden backing field holds at least one handler.
            If (Not (Me.fensavo_report_stopreason_analys_2_6_GCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four completion fields are forwarded so subscribers can tell success from
                ' error or cancellation.
                RaiseEvent fensavo_report_stopreason_analys_2_6_GCompleted(Me, New fensavo_report_stopreason_analys_2_6_GCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_stopreason_analys_15_2_15", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_stopreason_analys_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal user_language As String, ByVal system_language As String, ByVal start_date As String, ByVal stop_date As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal type_of_date As Integer) As System.Data.DataSet
            ' This matches the 2_6_G parameter list, except that start_date and stop_date are
            ' strings sent exactly as given. type_of_date stays an Integer.
            Dim results() As Object = Me.Invoke("fensavo_report_stopreason_analys_15_2_15", New Object() {company_id, company_key, username, user_language, system_language, start_date, stop_date, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, type_of_date})
            ' The DataSet is taken from the first response value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_report_stopreason_analys_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal user_language As String, ByVal system_language As String, ByVal start_date As String, ByVal stop_date As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal type_of_date As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The string dates are passed through untouched. The caller must format them before
            ' starting the call.
            Return Me.BeginInvoke("fensavo_report_stopreason_analys_15_2_15", New Object() {company_id, company_key, username, user_language, system_language, start_date, stop_date, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, type_of_date}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_report_stopreason_analys_15_2_15(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke returns the values of the finished 15_2_15 analysis call or rethrows its
            ' error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The DataSet is read from element 0 with an explicit cast.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_stopreason_analys_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal user_language As String, ByVal system_language As String, ByVal start_date As String, ByVal stop_date As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal type_of_date As Integer)
            ' This shorter overload passes Nothing as userState to the full overload.
            Me.fensavo_report_stopreason_analys_15_2_15Async(company_id, company_key, username, user_language, system_language, start_date, stop_date, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, type_of_date, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_stopreason_analys_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal user_language As String, ByVal system_language As String, ByVal start_date As String, ByVal stop_date As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal type_of_date As Integer, ByVal userState As Object)
            ' The callback field for the 15_2_15 analysis operation is filled on first use.
            If (Me.fensavo_report_stopreason_analys_15_2_15OperationCompleted Is Nothing) Then
                Me.fensavo_report_stopreason_analys_15_2_15OperationCompleted = AddressOf Me.Onfensavo_report_stopreason_analys_15_2_15OperationCompleted
            End If
            ' The background request carries string dates and an Integer type_of_date. It returns
            ' before any response arrives.
            Me.InvokeAsync("fensavo_report_stopreason_analys_15_2_15", New Object() {company_id, company_key, username, user_language, system_language, start_date, stop_date, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, type_of_date}, Me.fensavo_report_stopreason_analys_15_2_15OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class calls this handler when the 15_2_15 analysis call ends.
        ''' </summary>
        Private Sub Onfensavo_report_stopreason_analys_15_2_15OperationCompleted(ByVal arg As Object)
            ' Nothing is raised when the event has no subscribers.
            If (Not (Me.fensavo_report_stopreason_analys_15_2_15CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, error, cancellation and state are handed to subscribers unchanged in
                ' the typed arguments.
                RaiseEvent fensavo_report_stopreason_analys_15_2_15Completed(Me, New fensavo_report_stopreason_analys_15_2_15CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
