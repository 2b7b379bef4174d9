' Exposes a set of remote SOAP operations as ordinary methods on the Service1 proxy. Each method
' packs its arguments into a positional object array, hands it to the SoapHttpClientProtocol base
' class, and casts the first returned element to a DataSet or a Boolean. Most operations come in
' three styles: a blocking call through Invoke, a Begin/End pair over BeginInvoke and EndInvoke,
' and an event style. In the event style, an Async method starts InvokeAsync and a private
' On…OperationCompleted handler turns the finished call into a typed Completed event. The event
' style shares per-operation delegate fields, filled on first use and then reused, and relies on
' the Completed event's subscribers to receive any result. Every request sends company_id and
' company_key first, in that order, ahead of the operation's own values.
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
        Public Overloads Sub fensavo_get_GT_machine_1_to_4_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The completion delegate is built only on the first call, and every later call on
            ' this proxy instance reuses it; clearing the field would simply make the next call
            ' rebuild it.
            If (Me.fensavo_get_GT_machine_1_to_4_infoOperationCompleted Is Nothing) Then
                ' AddressOf binds the handler to this instance, so the completion is routed back
                ' through this proxy's own event rather than a shared one.
                Me.fensavo_get_GT_machine_1_to_4_infoOperationCompleted = AddressOf Me.Onfensavo_get_GT_machine_1_to_4_infoOperationCompleted
            End If
            ' InvokeAsync returns at once; the base class later calls the stored delegate with the
            ' outcome. The userState given here comes back unchanged in the completed event and is
            ' the handle CancelAsync takes to cancel this particular call.
            Me.InvokeAsync("fensavo_get_GT_machine_1_to_4_info", New Object() {company_id, company_key}, Me.fensavo_get_GT_machine_1_to_4_infoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The event-based pattern posts this callback through the synchronization context captured
        ''' when InvokeAsync started, so for a UI caller it runs on the thread that began the call.
        ''' </summary>
        Private Sub Onfensavo_get_GT_machine_1_to_4_infoOperationCompleted(ByVal arg As Object)
            ' With no subscriber the outcome is dropped here: no event is raised, the result is
            ' discarded and any error is neither stored nor rethrown.
            If (Not (Me.fensavo_get_GT_machine_1_to_4_infoCompletedEvent) Is Nothing) Then
                ' The base class passes its completion data as a plain Object; the cast recovers
                ' Results, Error, Cancelled and UserState from it.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four values are forwarded unchanged into the typed args, so subscribers
                ' should look at Error and Cancelled before trusting the result.
                RaiseEvent fensavo_get_GT_machine_1_to_4_infoCompleted(Me, New fensavo_get_GT_machine_1_to_4_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_GT_machine_7_8_9", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_GT_machine_7_8_9(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Invoke looks the operation up by this string among this class's methods carrying
            ' SoapDocumentMethodAttribute, so renaming the method without the string fails only at
            ' run time. The array's order must match the parameter order, and the call blocks
            ' until the response arrives; a server fault surfaces as a SoapException.
            Dim results() As Object = Me.Invoke("fensavo_get_GT_machine_7_8_9", New Object() {company_id, company_key})
            ' Element 0 of the results holds the operation's return value; if the response carries
            ' no DataSet it is Nothing, and CType then returns Nothing rather than throwing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_GT_machine_7_8_9(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke sends the request and returns an IAsyncResult at once; callback runs
            ' when the response is in, and asyncState is exposed as that result's AsyncState.
            Return Me.BeginInvoke("fensavo_get_GT_machine_7_8_9", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_GT_machine_7_8_9(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke must receive the IAsyncResult from the matching Begin call. It blocks if
            ' the call is still running and rethrows any error the call met.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same cast as the blocking path applies, so a missing DataSet also comes back as
            ' Nothing here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_GT_machine_7_8_9Async(ByVal company_id As String, ByVal company_key As String)
            ' Passing Nothing as userState means completions of this overload cannot be told
            ' apart, and two such calls outstanding at once collide, because the base class
            ' requires distinct state objects for simultaneous calls.
            Me.fensavo_get_GT_machine_7_8_9Async(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_GT_machine_7_8_9Async(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate field for this operation is separate from the other operations' fields,
            ' so each operation's completions reach only its own event.
            If (Me.fensavo_get_GT_machine_7_8_9OperationCompleted Is Nothing) Then
                ' The delegate is assigned once and kept for the proxy's lifetime.
                Me.fensavo_get_GT_machine_7_8_9OperationCompleted = AddressOf Me.Onfensavo_get_GT_machine_7_8_9OperationCompleted
            End If
            ' The operation name and the two-element argument array match the blocking and Begin
            ' forms exactly, so all three styles send the same request.
            Me.InvokeAsync("fensavo_get_GT_machine_7_8_9", New Object() {company_id, company_key}, Me.fensavo_get_GT_machine_7_8_9OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler is reached only through the delegate stored by the Async method above.
        ''' </summary>
        Private Sub Onfensavo_get_GT_machine_7_8_9OperationCompleted(ByVal arg As Object)
            ' The handler checks the event's backing field, which is Nothing until a handler is
            ' attached with AddHandler or Handles.
            If (Not (Me.fensavo_get_GT_machine_7_8_9CompletedEvent) Is Nothing) Then
                ' The cast cannot be skipped: the base class's callback signature takes Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed whole; the typed args class is what picks the return value out
                ' of it.
                RaiseEvent fensavo_get_GT_machine_7_8_9Completed(Me, New fensavo_get_GT_machine_7_8_9CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_GT_machine_1_to_4", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_GT_machine_1_to_4(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Invoke sends company_id at index 0 and company_key at index 1. Swapping them in the
            ' array would still compile, but each value would then be sent under the other's
            ' element name.
            Dim results() As Object = Me.Invoke("fensavo_get_GT_machine_1_to_4", New Object() {company_id, company_key})
            ' A DataSet deserialized from the response is returned as is, with no table or row
            ' checks on the client side.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_GT_machine_1_to_4(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Several Begin calls may be outstanding at once; each IAsyncResult tracks its own
            ' request.
            Return Me.BeginInvoke("fensavo_get_GT_machine_1_to_4", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_GT_machine_1_to_4(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Calling End with a result from a different operation's Begin is not valid; each End
            ' is meant for its own Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 is taken regardless of how many elements the results array holds.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_GT_machine_1_to_4Async(ByVal company_id As String, ByVal company_key As String)
            ' This is a shorthand for the four-argument overload with no state object.
            Me.fensavo_get_GT_machine_1_to_4Async(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_GT_machine_1_to_4Async(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate is created lazily, on the first event-style call only.
            If (Me.fensavo_get_GT_machine_1_to_4OperationCompleted Is Nothing) Then
                ' The handler is bound once here and reused for every later call.
                Me.fensavo_get_GT_machine_1_to_4OperationCompleted = AddressOf Me.Onfensavo_get_GT_machine_1_to_4OperationCompleted
            End If
            ' A Completed event raised from this call carries the same userState object that was
            ' passed in, by reference.
            Me.InvokeAsync("fensavo_get_GT_machine_1_to_4", New Object() {company_id, company_key}, Me.fensavo_get_GT_machine_1_to_4OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The handler runs once per finished call, whether the call succeeded, failed or was
        ''' cancelled.
        ''' </summary>
        Private Sub Onfensavo_get_GT_machine_1_to_4OperationCompleted(ByVal arg As Object)
            ' Without subscribers, a completed call leaves no trace on this proxy.
            If (Not (Me.fensavo_get_GT_machine_1_to_4CompletedEvent) Is Nothing) Then
                ' The argument object is created by the base class for each completion.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is true when the call was stopped through CancelAsync with the
                ' matching userState.
                RaiseEvent fensavo_get_GT_machine_1_to_4Completed(Me, New fensavo_get_GT_machine_1_to_4CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_GT_tabular_diagrams", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_GT_tabular_diagrams(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Like the other operations, this request carries only the company_id and company_key
            ' pair, in that order.
            Dim results() As Object = Me.Invoke("fensavo_get_GT_tabular_diagrams", New Object() {company_id, company_key})
            ' The returned DataSet may hold any number of tables; the cast alone imposes no shape
            ' on it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_GT_tabular_diagrams(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form sends the same two-element array as the blocking form.
            Return Me.BeginInvoke("fensavo_get_GT_tabular_diagrams", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_GT_tabular_diagrams(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Errors from the remote side reach the caller only here, not in the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A successful call with an empty payload comes back as Nothing, not as an empty
            ' DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_GT_tabular_diagramsAsync(ByVal company_id As String, ByVal company_key As String)
            ' Delegates to the overload below with Nothing as the state.
            Me.fensavo_get_GT_tabular_diagramsAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_GT_tabular_diagramsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' This delegate field is reused across calls, as with every other operation.
            If (Me.fensavo_get_GT_tabular_diagramsOperationCompleted Is Nothing) Then
                ' Binding happens once, on the first event-style call.
                Me.fensavo_get_GT_tabular_diagramsOperationCompleted = AddressOf Me.Onfensavo_get_GT_tabular_diagramsOperationCompleted
            End If
            ' The request starts immediately, and the method returns before any response arrives.
            Me.InvokeAsync("fensavo_get_GT_tabular_diagrams", New Object() {company_id, company_key}, Me.fensavo_get_GT_tabular_diagramsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler is the only path from this operation's InvokeAsync to its public event.
        ''' </summary>
        Private Sub Onfensavo_get_GT_tabular_diagramsOperationCompleted(ByVal arg As Object)
            ' The call's result is lost if nothing is attached to the event when the call
            ' finishes.
            If (Not (Me.fensavo_get_GT_tabular_diagramsCompletedEvent) Is Nothing) Then
                ' The four completion values are read from this object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Sender is this proxy, so one handler can serve several proxy instances and tell
                ' them apart.
                RaiseEvent fensavo_get_GT_tabular_diagramsCompleted(Me, New fensavo_get_GT_tabular_diagramsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stat_values", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_stat_values(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' machine_id travels at index 2, after the two company values. The whole array maps by
            ' position onto the method's three parameters.
            Dim results() As Object = Me.Invoke("fensavo_get_stat_values", New Object() {company_id, company_key, machine_id})
            ' Element 0 carries the DataSet; if the response holds none, Nothing is returned.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_stat_values(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form sends the same three-element array as the blocking form.
            Return Me.BeginInvoke("fensavo_get_stat_values", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_stat_values(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' The End call completes the request that the matching Begin call started.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The value is cast exactly as in the blocking path.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stat_valuesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' Three arguments plus a Nothing state are forwarded to the full overload.
            Me.fensavo_get_stat_valuesAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stat_valuesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' The delegate field is shared by all event-style calls of this operation on this
            ' instance.
            If (Me.fensavo_get_stat_valuesOperationCompleted Is Nothing) Then
                ' The handler is set once and kept afterwards.
                Me.fensavo_get_stat_valuesOperationCompleted = AddressOf Me.Onfensavo_get_stat_valuesOperationCompleted
            End If
            ' machine_id is passed as a string, exactly as given; the client applies no parsing or
            ' check to it.
            Me.InvokeAsync("fensavo_get_stat_values", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_stat_valuesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler is invoked by the base class after the response or an error arrives.
        ''' </summary>
        Private Sub Onfensavo_get_stat_valuesOperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is attached.
            If (Not (Me.fensavo_get_stat_valuesCompletedEvent) Is Nothing) Then
                ' This cast recovers the completion data passed to the handler as Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap Results so subscribers can read this operation's DataSet.
                RaiseEvent fensavo_get_stat_valuesCompleted(Me, New fensavo_get_stat_valuesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_summed_calc_value", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_summed_calc_value(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_list As String, ByVal calc_value As String) As System.Data.DataSet
            ' strMachine_list is sent as one string exactly as given. The client neither splits
            ' nor checks it, so its format is whatever the caller and the remote operation agree
            ' on; calc_value follows it at index 3.
            Dim results() As Object = Me.Invoke("fensavo_get_summed_calc_value", New Object() {company_id, company_key, strMachine_list, calc_value})
            ' Element 0 of the response is cast to DataSet; a missing value becomes Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_summed_calc_value(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_list As String, ByVal calc_value As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form sends the same four-element array as the blocking form.
            Return Me.BeginInvoke("fensavo_get_summed_calc_value", New Object() {company_id, company_key, strMachine_list, calc_value}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_summed_calc_value(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' This End call rethrows any fault the remote side reported.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The cast matches the one used in the blocking path.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_summed_calc_valueAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_list As String, ByVal calc_value As String)
            ' This is the shorthand overload, with no state object.
            Me.fensavo_get_summed_calc_valueAsync(company_id, company_key, strMachine_list, calc_value, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_summed_calc_valueAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_list As String, ByVal calc_value As String, ByVal userState As Object)
            ' The completion delegate is created only on the first use.
            If (Me.fensavo_get_summed_calc_valueOperationCompleted Is Nothing) Then
                ' The binding is stored so later calls skip this step.
                Me.fensavo_get_summed_calc_valueOperationCompleted = AddressOf Me.Onfensavo_get_summed_calc_valueOperationCompleted
            End If
            ' The argument array keeps the same order as the method's parameters.
            Me.InvokeAsync("fensavo_get_summed_calc_value", New Object() {company_id, company_key, strMachine_list, calc_value}, Me.fensavo_get_summed_calc_valueOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The completion handler for this operation's event-style calls.
        ''' </summary>
        Private Sub Onfensavo_get_summed_calc_valueOperationCompleted(ByVal arg As Object)
            ' With no subscribers, the completed call is ignored.
            If (Not (Me.fensavo_get_summed_calc_valueCompletedEvent) Is Nothing) Then
                ' The base class's completion object is recovered here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event hands subscribers this call's own userState, so they can match it to
                ' their request.
                RaiseEvent fensavo_get_summed_calc_valueCompleted(Me, New fensavo_get_summed_calc_valueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_cancellation", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_check_cancellation(ByVal company_id As String, ByVal company_key As String, ByVal p_order As String) As Boolean
            ' p_order is the third argument. This operation returns a Boolean instead of a
            ' DataSet.
            Dim results() As Object = Me.Invoke("fensavo_check_cancellation", New Object() {company_id, company_key, p_order})
            ' CType(Nothing, Boolean) is False in Visual Basic, so a response without a value
            ' reads the same as an explicit False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_check_cancellation(ByVal company_id As String, ByVal company_key As String, ByVal p_order As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form sends the same three-element array as the blocking form.
            Return Me.BeginInvoke("fensavo_check_cancellation", New Object() {company_id, company_key, p_order}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_check_cancellation(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Any fault from the remote side surfaces here as an exception, not as False.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same Boolean conversion applies, so Nothing becomes False here too.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_check_cancellationAsync(ByVal company_id As String, ByVal company_key As String, ByVal p_order As String)
            ' Forwards the three arguments with a Nothing state.
            Me.fensavo_check_cancellationAsync(company_id, company_key, p_order, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_check_cancellationAsync(ByVal company_id As String, ByVal company_key As String, ByVal p_order As String, ByVal userState As Object)
            ' This delegate field is separate from the one used by the 3_0_S variant below.
            If (Me.fensavo_check_cancellationOperationCompleted Is Nothing) Then
                ' The handler is set once per proxy instance.
                Me.fensavo_check_cancellationOperationCompleted = AddressOf Me.Onfensavo_check_cancellationOperationCompleted
            End If
            ' The name string selects this method's SOAP settings, so this call and the 3_0_S
            ' variant go out as different requests even though their arguments match.
            Me.InvokeAsync("fensavo_check_cancellation", New Object() {company_id, company_key, p_order}, Me.fensavo_check_cancellationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The handler for this operation's event-style completions.
        ''' </summary>
        Private Sub Onfensavo_check_cancellationOperationCompleted(ByVal arg As Object)
            ' The event-field check keeps a completion without listeners from raising anything.
            If (Not (Me.fensavo_check_cancellationCompletedEvent) Is Nothing) Then
                ' The completion data arrives as Object and is cast back here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args expose the Boolean result to subscribers.
                RaiseEvent fensavo_check_cancellationCompleted(Me, New fensavo_check_cancellationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_cancellation_3_0_S", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_check_cancellation_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal p_order As String) As Boolean
            ' This takes the same three arguments as the check above but names a different remote
            ' operation through its own string and attribute.
            Dim results() As Object = Me.Invoke("fensavo_check_cancellation_3_0_S", New Object() {company_id, company_key, p_order})
            ' A missing value converts to False, as in the other Boolean operation.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_check_cancellation_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal p_order As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation name here must match the blocking method's, or the lookup fails at run
            ' time.
            Return Me.BeginInvoke("fensavo_check_cancellation_3_0_S", New Object() {company_id, company_key, p_order}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_check_cancellation_3_0_S(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' This End must receive the IAsyncResult from this operation's Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Nothing again converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_check_cancellation_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal p_order As String)
            ' Passes Nothing as the userState.
            Me.fensavo_check_cancellation_3_0_SAsync(company_id, company_key, p_order, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_check_cancellation_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal p_order As String, ByVal userState As Object)
            ' This delegate field is separate from the plain check_cancellation one, so the two
            ' events never cross.
            If (Me.fensavo_check_cancellation_3_0_SOperationCompleted Is Nothing) Then
                ' The delegate is bound on the first call only.
                Me.fensavo_check_cancellation_3_0_SOperationCompleted = AddressOf Me.Onfensavo_check_cancellation_3_0_SOperationCompleted
            End If
            ' The arguments keep the same positional order as in the blocking form.
            Me.InvokeAsync("fensavo_check_cancellation_3_0_S", New Object() {company_id, company_key, p_order}, Me.fensavo_check_cancellation_3_0_SOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns this operation's completions into its own Completed event.
        ''' </summary>
        Private Sub Onfensavo_check_cancellation_3_0_SOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when the event has no subscribers.
            If (Not (Me.fensavo_check_cancellation_3_0_SCompletedEvent) Is Nothing) Then
                ' The cast recovers the base class's completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is forwarded instead of thrown, so subscribers see failures only by
                ' checking it.
                RaiseEvent fensavo_check_cancellation_3_0_SCompleted(Me, New fensavo_check_cancellation_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_monitor_report_history", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_monitor_report_history(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As System.Data.DataSet
            ' card_no travels at index 2, in the same position that machine_id takes in other
            ' operations. The remote side tells them apart only by the element name that comes
            ' from this method's parameter.
            Dim results() As Object = Me.Invoke("fensavo_get_monitor_report_history", New Object() {company_id, company_key, card_no})
            ' The history comes back as a DataSet, or as Nothing when the response holds none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_monitor_report_history(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form sends the same three-element array as the blocking form.
            Return Me.BeginInvoke("fensavo_get_monitor_report_history", New Object() {company_id, company_key, card_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_monitor_report_history(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' This End blocks if the request has not finished yet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The cast is the same as in the blocking form.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_monitor_report_historyAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
            ' Forwards to the four-argument overload with Nothing as the state.
            Me.fensavo_get_monitor_report_historyAsync(company_id, company_key, card_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_monitor_report_historyAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
            ' This operation keeps its own cached completion delegate.
            If (Me.fensavo_get_monitor_report_historyOperationCompleted Is Nothing) Then
                ' The delegate is created once, on first use.
                Me.fensavo_get_monitor_report_historyOperationCompleted = AddressOf Me.Onfensavo_get_monitor_report_historyOperationCompleted
            End If
            ' card_no is sent unmodified at index 2.
            Me.InvokeAsync("fensavo_get_monitor_report_history", New Object() {company_id, company_key, card_no}, Me.fensavo_get_monitor_report_historyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The completion handler for this operation's event-style calls.
        ''' </summary>
        Private Sub Onfensavo_get_monitor_report_historyOperationCompleted(ByVal arg As Object)
            ' The result is dropped when no handler is attached.
            If (Not (Me.fensavo_get_monitor_report_historyCompletedEvent) Is Nothing) Then
                ' The base class passes this completion data as Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four values pass unchanged into the typed args.
                RaiseEvent fensavo_get_monitor_report_historyCompleted(Me, New fensavo_get_monitor_report_historyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_detached_scrap_reasons", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_detached_scrap_reasons(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' This request uses the same company, company-key and machine layout as
            ' get_stat_values, under a different operation name.
            Dim results() As Object = Me.Invoke("fensavo_get_detached_scrap_reasons", New Object() {company_id, company_key, machine_id})
            ' Element 0 is returned as a DataSet, or as Nothing when absent.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_detached_scrap_reasons(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form sends the same three-element array as the blocking form.
            Return Me.BeginInvoke("fensavo_get_detached_scrap_reasons", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_detached_scrap_reasons(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Any remote error surfaces here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The cast is the same as in the blocking path.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_detached_scrap_reasonsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' Forwards to the full overload with no state.
            Me.fensavo_get_detached_scrap_reasonsAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_detached_scrap_reasonsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' This operation's delegate field is filled lazily.
            If (Me.fensavo_get_detached_scrap_reasonsOperationCompleted Is Nothing) Then
                ' The handler binding is made once and reused.
                Me.fensavo_get_detached_scrap_reasonsOperationCompleted = AddressOf Me.Onfensavo_get_detached_scrap_reasonsOperationCompleted
            End If
            ' The call returns at once; the result arrives through the event.
            Me.InvokeAsync("fensavo_get_detached_scrap_reasons", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_detached_scrap_reasonsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler turns completions into this operation's event.
        ''' </summary>
        Private Sub Onfensavo_get_detached_scrap_reasonsOperationCompleted(ByVal arg As Object)
            ' A completion is ignored while no handler is attached.
            If (Not (Me.fensavo_get_detached_scrap_reasonsCompletedEvent) Is Nothing) Then
                ' The completion values are recovered from this object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry Results, Error, Cancelled and UserState as received.
                RaiseEvent fensavo_get_detached_scrap_reasonsCompleted(Me, New fensavo_get_detached_scrap_reasonsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_stop_list_3_0_N", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_stop_list_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, _
                    ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason As String, ByVal username As String, _
                    ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal delete_previous_records As Short, ByVal return_results As Short) As System.Data.DataSet
            ' The eleven values map by position onto the method's parameters: start_date,
            ' stop_date, stop_reason and username at indexes 3 to 6, shift_from and shift_to at 7
            ' and 8, then delete_previous_records at 9 and return_results at 10. Swapping
            ' start_date and stop_date in the array would compile but send each date under the
            ' other's element name. The dates go out as plain strings, with no formatting or range
            ' check here.
            Dim results() As Object = Me.Invoke("fensavo_report_stop_list_3_0_N", New Object() {company_id, company_key, machine_id, start_date, stop_date, stop_reason, username, shift_from, shift_to, delete_previous_records, return_results})
            ' Element 0 of the response is cast to DataSet; if the response holds no DataSet,
            ' Nothing is returned.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_report_stop_list_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, _
                    ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason As String, ByVal username As String, _
                    ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal delete_previous_records As Short, ByVal return_results As Short, _
                    ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form must keep the same eleven-element order as the blocking form, since
            ' the parameter list is looked up from that method's signature.
            Return Me.BeginInvoke("fensavo_report_stop_list_3_0_N", New Object() {company_id, company_key, machine_id, start_date, stop_date, stop_reason, username, shift_from, shift_to, delete_previous_records, return_results}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_report_stop_list_3_0_N(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' This End completes the request begun by the matching Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The cast is the same as in the blocking form.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_stop_list_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, _
                    ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason As String, ByVal username As String, _
                    ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal delete_previous_records As Short, ByVal return_results As Short)
            ' Forwards all eleven arguments with Nothing as the state.
            Me.fensavo_report_stop_list_3_0_NAsync(company_id, company_key, machine_id, start_date, stop_date, stop_reason, username, shift_from, shift_to, delete_previous_records, return_results, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_stop_list_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, _
                    ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason As String, ByVal username As String, _
                    ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal delete_previous_records As Short, ByVal return_results As Short, _
                    ByVal userState As Object)
            ' This long operation still uses a single cached delegate, like the others.
            If (Me.fensavo_report_stop_list_3_0_NOperationCompleted Is Nothing) Then
                ' The delegate is bound on the first event-style call only.
                Me.fensavo_report_stop_list_3_0_NOperationCompleted = AddressOf Me.Onfensavo_report_stop_list_3_0_NOperationCompleted
            End If
            ' The array repeats the blocking form's order, so the three styles send identical
            ' requests.
            Me.InvokeAsync("fensavo_report_stop_list_3_0_N", New Object() {company_id, company_key, machine_id, start_date, stop_date, stop_reason, username, shift_from, shift_to, delete_previous_records, return_results}, Me.fensavo_report_stop_list_3_0_NOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The completion handler for the stop-list operation's event-style calls.
        ''' </summary>
        Private Sub Onfensavo_report_stop_list_3_0_NOperationCompleted(ByVal arg As Object)
            ' The result is dropped when the event has no subscribers.
            If (Not (Me.fensavo_report_stop_list_3_0_NCompletedEvent) Is Nothing) Then
                ' The completion data arrives as Object and is cast back here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive this call's userState alongside the result or error.
                RaiseEvent fensavo_report_stop_list_3_0_NCompleted(Me, New fensavo_report_stop_list_3_0_NCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/get_machine_selection", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function get_machine_selection(ByVal company_id As String, ByVal company_key As String, ByVal machine_from As String, _
                    ByVal machine_to As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, _
                    ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal line_no As String) As System.Data.DataSet
            ' The eleven string values go out by position: machine_from and machine_to at indexes
            ' 2 and 3, department, category and zone pairs at 4 to 9, and line_no at 10. Each from
            ' value must come just before its matching to value, as in the parameter list.
            Dim results() As Object = Me.Invoke("get_machine_selection", New Object() {company_id, company_key, machine_from, machine_to, department_from, department_to, category_from, category_to, zone_from, zone_to, line_no})
            ' A selection with no DataSet in the response comes back as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
