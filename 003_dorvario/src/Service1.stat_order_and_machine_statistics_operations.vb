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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_stat_order_stop_reason_3_0_C", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_stat_order_stop_reason_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal choice As Integer) As System.Data.DataSet
            ' Invoke finds this method by the name string and reads the
            ' SoapDocumentMethodAttribute above for the action and namespaces. It then serializes
            ' the array by position against the declared parameters, so indices 0 to 4 become
            ' company_id, company_key, machine_id, card_no and choice. The call blocks until the
            ' response arrives. A SOAP fault or transport failure comes out of here as an
            ' exception, not as a return value.
            Dim results() As Object = Me.Invoke("fensavo_get_stat_order_stop_reason_3_0_C", New Object() {company_id, company_key, machine_id, card_no, choice})
            ' Under the wrapped literal binding the single return value arrives as element 0.
            ' CType narrows it from Object to DataSet, and a Nothing element stays Nothing after
            ' the cast.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_stat_order_stop_reason_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal choice As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke starts the same request and returns at once. The IAsyncResult it returns
            ' is the only handle on the outcome, so it must go to
            ' Endfensavo_get_stat_order_stop_reason_3_0_C and not to another operation's End
            ' method. callback runs when the call completes, and asyncState comes back unchanged
            ' on IAsyncResult.AsyncState.
            Return Me.BeginInvoke("fensavo_get_stat_order_stop_reason_3_0_C", New Object() {company_id, company_key, machine_id, card_no, choice}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_stat_order_stop_reason_3_0_C(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits if the request is still running. It then returns the result array or
            ' rethrows the failure that happened during the call, so errors on the Begin path
            ' surface here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stat_order_stop_reason_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal choice As Integer)
            ' The overload without userState passes Nothing. The Completed handler then sees
            ' Nothing as UserState, so concurrent calls started this way cannot be told apart when
            ' their results come back.
            Me.fensavo_get_stat_order_stop_reason_3_0_CAsync(company_id, company_key, machine_id, card_no, choice, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stat_order_stop_reason_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal choice As Integer, ByVal userState As Object)
            ' The completion delegate is created on first use and kept in the field. Every later
            ' call of this operation reuses that one delegate instead of making a new one.
            If (Me.fensavo_get_stat_order_stop_reason_3_0_COperationCompleted Is Nothing) Then
                ' AddressOf binds the private handler to this instance. InvokeAsync calls it once
                ' a response, a failure or a cancellation is known.
                Me.fensavo_get_stat_order_stop_reason_3_0_COperationCompleted = AddressOf Me.Onfensavo_get_stat_order_stop_reason_3_0_COperationCompleted
            End If
            ' InvokeAsync returns immediately and posts the completion through the synchronization
            ' context current at this call. Started from a UI thread, the Completed event is
            ' therefore raised on that thread. userState travels untouched to the handler and is
            ' the key that CancelAsync(userState) uses to cancel this call.
            Me.InvokeAsync("fensavo_get_stat_order_stop_reason_3_0_C", New Object() {company_id, company_key, machine_id, card_no, choice}, Me.fensavo_get_stat_order_stop_reason_3_0_COperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' arg is typed Object to fit the SendOrPostCallback delegate; the base class fills it with
        ''' an InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub Onfensavo_get_stat_order_stop_reason_3_0_COperationCompleted(ByVal arg As Object)
            ' The name ending in CompletedEvent is the hidden backing field that Visual Basic
            ' creates for the Completed event, and it is Nothing while no handler is attached.
            ' When nobody listens, this check skips building event arguments and the result is
            ' dropped.
            If (Not (Me.fensavo_get_stat_order_stop_reason_3_0_CCompletedEvent) Is Nothing) Then
                ' The direct CType cast relies on the base class always passing
                ' InvokeCompletedEventArgs; any other type would throw InvalidCastException on the
                ' callback thread.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is still the raw Object array, with the DataSet at index 0. Error
                ' carries a failure and Cancelled is True after CancelAsync. All of them go to the
                ' operation's own event-args type together with the caller's UserState.
                RaiseEvent fensavo_get_stat_order_stop_reason_3_0_CCompleted(Me, New fensavo_get_stat_order_stop_reason_3_0_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_stop_reason_order_new", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_stop_reason_order_new(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String) As System.Data.DataSet
            ' Four elements and no choice value: company_id, company_key, machine_id and card_no
            ' sit at indices 0 to 3. If the method is renamed, this string must be renamed with
            ' it, or Invoke's lookup fails at run time rather than at compile time.
            Dim results() As Object = Me.Invoke("fensavo_get_stop_reason_order_new", New Object() {company_id, company_key, machine_id, card_no})
            ' Element 0 is the only return slot for this wrapped operation, so the DataSet is read
            ' from there as in every other call here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_stop_reason_order_new(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array must match the blocking call exactly, because BeginInvoke maps it by
            ' position the same way. Adding a parameter means updating this operation's three
            ' argument arrays: blocking, Begin and event-based.
            Return Me.BeginInvoke("fensavo_get_stop_reason_order_new", New Object() {company_id, company_key, machine_id, card_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_stop_reason_order_new(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' If the request failed, EndInvoke throws here and the cast on the next line is never
            ' reached.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_reason_order_newAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String)
            ' Delegates to the full overload with Nothing, so both overloads share one code path
            ' and one completion delegate.
            Me.fensavo_get_stop_reason_order_newAsync(company_id, company_key, machine_id, card_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_reason_order_newAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal userState As Object)
            ' The check is not locked, so two threads starting this operation together may both
            ' assign the field. Both assignments point at the same handler on the same instance,
            ' so either one serves.
            If (Me.fensavo_get_stop_reason_order_newOperationCompleted Is Nothing) Then
                Me.fensavo_get_stop_reason_order_newOperationCompleted = AddressOf Me.Onfensavo_get_stop_reason_order_newOperationCompleted
            End If
            ' A Completed subscriber must be attached by the time the response arrives. The
            ' handler raises the event only if a subscriber exists at that moment.
            Me.InvokeAsync("fensavo_get_stop_reason_order_new", New Object() {company_id, company_key, machine_id, card_no}, Me.fensavo_get_stop_reason_order_newOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_stop_reason_order_newOperationCompleted(ByVal arg As Object)
            ' With no subscriber the call still completes on the server, but its DataSet is never
            ' delivered to the caller.
            If (Not (Me.fensavo_get_stop_reason_order_newCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised with Me as sender, so one handler attached to several proxy
                ' instances can tell which one finished.
                RaiseEvent fensavo_get_stop_reason_order_newCompleted(Me, New fensavo_get_stop_reason_order_newCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_stop_reason_order_new_etouch", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_stop_reason_order_new_etouch(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As System.Data.DataSet
            ' This variant sends only three values, company_id, company_key and card_no, at
            ' indices 0 to 2. No machine_id is part of the request, unlike the stop-reason
            ' operation above.
            Dim results() As Object = Me.Invoke("fensavo_get_stop_reason_order_new_etouch", New Object() {company_id, company_key, card_no})
            ' The result is unpacked exactly like the four-argument operation, element 0 narrowed
            ' to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_stop_reason_order_new_etouch(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Three-element array, kept in the same order as the blocking call above so
            ' BeginInvoke maps each value to the same parameter.
            Return Me.BeginInvoke("fensavo_get_stop_reason_order_new_etouch", New Object() {company_id, company_key, card_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_stop_reason_order_new_etouch(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Calling this End method twice with one IAsyncResult, or with a result from another
            ' operation, falls outside the Begin/End pairing the base class expects.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_reason_order_new_etouchAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
            ' Passing Nothing as userState leaves no value by which a Completed subscriber could
            ' match this request to its caller.
            Me.fensavo_get_stop_reason_order_new_etouchAsync(company_id, company_key, card_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_reason_order_new_etouchAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
            If (Me.fensavo_get_stop_reason_order_new_etouchOperationCompleted Is Nothing) Then
                Me.fensavo_get_stop_reason_order_new_etouchOperationCompleted = AddressOf Me.Onfensavo_get_stop_reason_order_new_etouchOperationCompleted
            End If
            ' The delegate passed here is the cached field, so the handler this operation reaches
            ' is always Onfensavo_get_stop_reason_order_new_etouchOperationCompleted.
            Me.InvokeAsync("fensavo_get_stop_reason_order_new_etouch", New Object() {company_id, company_key, card_no}, Me.fensavo_get_stop_reason_order_new_etouchOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_stop_reason_order_new_etouchOperationCompleted(ByVal arg As Object)
            ' Events are routed per operation. A subscriber to another operation's Completed event
            ' never sees this result, even though all calls share one proxy instance.
            If (Not (Me.fensavo_get_stop_reason_order_new_etouchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_stop_reason_order_new_etouchCompleted(Me, New fensavo_get_stop_reason_order_new_etouchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_stat_order_statistics_machine_eff_3_0_" & _ 
            "I", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_stat_order_statistics_machine_eff_3_0_I(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal choice As Integer) As System.Data.DataSet
            ' The action string in the attribute above is split over two source lines and joined
            ' by & at compile time, ending in _I to match the name passed to Invoke here. choice
            ' is sent as an Integer in element 4; a value of 2, for example, goes out as the
            ' element choice with text 2.
            Dim results() As Object = Me.Invoke("fensavo_get_stat_order_statistics_machine_eff_3_0_I", New Object() {company_id, company_key, machine_id, card_no, choice})
            ' A server-side fault never reaches this cast, because Invoke has already thrown.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_stat_order_statistics_machine_eff_3_0_I(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal choice As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' callback may be Nothing; the caller can instead wait on the returned IAsyncResult or
            ' go straight to the End method, which then blocks.
            Return Me.BeginInvoke("fensavo_get_stat_order_statistics_machine_eff_3_0_I", New Object() {company_id, company_key, machine_id, card_no, choice}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_stat_order_statistics_machine_eff_3_0_I(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke also rethrows a SoapException carrying the server's fault for this
            ' operation.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stat_order_statistics_machine_eff_3_0_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal choice As Integer)
            ' The short overload exists so callers who never cancel or correlate calls can skip
            ' the userState argument.
            Me.fensavo_get_stat_order_statistics_machine_eff_3_0_IAsync(company_id, company_key, machine_id, card_no, choice, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stat_order_statistics_machine_eff_3_0_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal choice As Integer, ByVal userState As Object)
            If (Me.fensavo_get_stat_order_statistics_machine_eff_3_0_IOperationCompleted Is Nothing) Then
                ' The field is assigned at most once per proxy instance, because later calls find
                ' it already set.
                Me.fensavo_get_stat_order_statistics_machine_eff_3_0_IOperationCompleted = AddressOf Me.Onfensavo_get_stat_order_statistics_machine_eff_3_0_IOperationCompleted
            End If
            ' The arguments are captured in a new array at this moment, so later changes to the
            ' caller's String variables do not affect the request already started.
            Me.InvokeAsync("fensavo_get_stat_order_statistics_machine_eff_3_0_I", New Object() {company_id, company_key, machine_id, card_no, choice}, Me.fensavo_get_stat_order_statistics_machine_eff_3_0_IOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_stat_order_statistics_machine_eff_3_0_IOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_stat_order_statistics_machine_eff_3_0_ICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_stat_order_statistics_machine_eff_3_0_ICompleted(Me, New fensavo_get_stat_order_statistics_machine_eff_3_0_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_stat_order_statistics_machine_eff_3_0_" & _ 
            "M", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_stat_order_statistics_machine_eff_3_0_M(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal choice As Integer) As System.Data.DataSet
            ' Same five-value layout as the _I operation, but with the name ending in _M. Here,
            ' too, the attribute's action string is split and rejoined to end in _M. Mixing up the
            ' two suffixes would call the other operation with identical arguments.
            Dim results() As Object = Me.Invoke("fensavo_get_stat_order_statistics_machine_eff_3_0_M", New Object() {company_id, company_key, machine_id, card_no, choice})
            ' Returned as DataSet whatever tables the server filled. This code inspects none of
            ' them, so callers must check the tables they need.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_stat_order_statistics_machine_eff_3_0_M(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal choice As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The name string and the array here must stay identical to the blocking call, since
            ' both select the same server operation.
            Return Me.BeginInvoke("fensavo_get_stat_order_statistics_machine_eff_3_0_M", New Object() {company_id, company_key, machine_id, card_no, choice}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_stat_order_statistics_machine_eff_3_0_M(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stat_order_statistics_machine_eff_3_0_MAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal choice As Integer)
            ' Passing the same arguments positionally to the full overload keeps choice in slot 4
            ' for the event-based path as well.
            Me.fensavo_get_stat_order_statistics_machine_eff_3_0_MAsync(company_id, company_key, machine_id, card_no, choice, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stat_order_statistics_machine_eff_3_0_MAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal choice As Integer, ByVal userState As Object)
            If (Me.fensavo_get_stat_order_statistics_machine_eff_3_0_MOperationCompleted Is Nothing) Then
                Me.fensavo_get_stat_order_statistics_machine_eff_3_0_MOperationCompleted = AddressOf Me.Onfensavo_get_stat_order_statistics_machine_eff_3_0_MOperationCompleted
            End If
            ' userState is not sent to the server. It stays local and comes back only through the
            ' Completed event arguments.
            Me.InvokeAsync("fensavo_get_stat_order_statistics_machine_eff_3_0_M", New Object() {company_id, company_key, machine_id, card_no, choice}, Me.fensavo_get_stat_order_statistics_machine_eff_3_0_MOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_stat_order_statistics_machine_eff_3_0_MOperationCompleted(ByVal arg As Object)
            ' A handler removed before completion means the backing field may be Nothing again by
            ' now, and the result is then discarded.
            If (Not (Me.fensavo_get_stat_order_statistics_machine_eff_3_0_MCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_stat_order_statistics_machine_eff_3_0_MCompleted(Me, New fensavo_get_stat_order_statistics_machine_eff_3_0_MCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_statistics_machine", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intervall As Integer) As System.Data.DataSet
            ' intervall is sent as an Integer in element 3. Passing 30 puts 30 in that slot,
            ' written as an element named intervall. The wrapped literal style names each child
            ' element after its parameter, so renaming a parameter changes the XML on the wire.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_machine", New Object() {company_id, company_key, machine_id, intervall})
            ' Nothing in this method checks intervall before sending, so any Integer, including 0
            ' or a negative number, reaches the server as given.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_statistics_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intervall As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Four values in the same order as the blocking call; swapping machine_id and
            ' intervall here would not be caught, because the array is typed Object.
            Return Me.BeginInvoke("fensavo_get_statistics_machine", New Object() {company_id, company_key, machine_id, intervall}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_statistics_machine(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intervall As Integer)
            ' Forwards to the full overload, which owns the delegate caching and the InvokeAsync
            ' call for this operation.
            Me.fensavo_get_statistics_machineAsync(company_id, company_key, machine_id, intervall, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intervall As Integer, ByVal userState As Object)
            If (Me.fensavo_get_statistics_machineOperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_machineOperationCompleted = AddressOf Me.Onfensavo_get_statistics_machineOperationCompleted
            End If
            ' The operation name string must equal the one used by Invoke and BeginInvoke, or the
            ' event-based path calls a different server operation.
            Me.InvokeAsync("fensavo_get_statistics_machine", New Object() {company_id, company_key, machine_id, intervall}, Me.fensavo_get_statistics_machineOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_statistics_machineOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_statistics_machineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_statistics_machineCompleted(Me, New fensavo_get_statistics_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_statistics_machine_3_0_I", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_machine_3_0_I(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intervall As Integer) As System.Data.DataSet
            ' Same four-value signature as fensavo_get_statistics_machine, but a different server
            ' operation chosen only by the _3_0_I name. The argument order is unchanged:
            ' company_id, company_key, machine_id, intervall.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_machine_3_0_I", New Object() {company_id, company_key, machine_id, intervall})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_statistics_machine_3_0_I(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intervall As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke does not wait for the network round trip before returning, so the
            ' caller's thread is free while the request runs.
            Return Me.BeginInvoke("fensavo_get_statistics_machine_3_0_I", New Object() {company_id, company_key, machine_id, intervall}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_statistics_machine_3_0_I(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_machine_3_0_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intervall As Integer)
            ' userState defaults to Nothing through this overload.
            Me.fensavo_get_statistics_machine_3_0_IAsync(company_id, company_key, machine_id, intervall, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_machine_3_0_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intervall As Integer, ByVal userState As Object)
            If (Me.fensavo_get_statistics_machine_3_0_IOperationCompleted Is Nothing) Then
                ' Bound once per instance; each later _3_0_I call reuses this delegate.
                Me.fensavo_get_statistics_machine_3_0_IOperationCompleted = AddressOf Me.Onfensavo_get_statistics_machine_3_0_IOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_statistics_machine_3_0_I", New Object() {company_id, company_key, machine_id, intervall}, Me.fensavo_get_statistics_machine_3_0_IOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_statistics_machine_3_0_IOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_statistics_machine_3_0_ICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args receive the whole Results array, not just element 0. Any
                ' extraction of the DataSet happens in that event-args type.
                RaiseEvent fensavo_get_statistics_machine_3_0_ICompleted(Me, New fensavo_get_statistics_machine_3_0_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_statistics_machine_date", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_machine_date(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
            ' start_date and stop_date are Date values, serialized as xsd:dateTime elements in
            ' slots 3 and 4. Nothing here checks that start_date comes before stop_date; the pair
            ' is sent as given. Date is a value type, so a variable left at its default goes out
            ' as the minimum date instead of being omitted.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_machine_date", New Object() {company_id, company_key, machine_id, start_date, stop_date})
            ' The blocking call returns only after the whole response has been read and
            ' deserialized into the DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_statistics_machine_date(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Both dates are boxed into the Object array, so their values at this moment are what
            ' the request carries.
            Return Me.BeginInvoke("fensavo_get_statistics_machine_date", New Object() {company_id, company_key, machine_id, start_date, stop_date}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_statistics_machine_date(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_machine_dateAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date)
            ' The default overload keeps the two date arguments in the same start-then-stop order
            ' as every other call of this operation.
            Me.fensavo_get_statistics_machine_dateAsync(company_id, company_key, machine_id, start_date, stop_date, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_machine_dateAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            If (Me.fensavo_get_statistics_machine_dateOperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_machine_dateOperationCompleted = AddressOf Me.Onfensavo_get_statistics_machine_dateOperationCompleted
            End If
            ' The same date pair goes out through InvokeAsync. The result comes back on
            ' fensavo_get_statistics_machine_dateCompleted, not through a return value.
            Me.InvokeAsync("fensavo_get_statistics_machine_date", New Object() {company_id, company_key, machine_id, start_date, stop_date}, Me.fensavo_get_statistics_machine_dateOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_statistics_machine_dateOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_statistics_machine_dateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_statistics_machine_dateCompleted(Me, New fensavo_get_statistics_machine_dateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_statistics_machine_date_3_0_I", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_machine_date_3_0_I(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
            ' Same five-value layout as fensavo_get_statistics_machine_date, sent to the _3_0_I
            ' variant: machine_id at index 2 and the two dates at 3 and 4.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_machine_date_3_0_I", New Object() {company_id, company_key, machine_id, start_date, stop_date})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_statistics_machine_date_3_0_I(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starting this Begin call and the plain date variant's Begin call together gives two
            ' independent requests, each with its own IAsyncResult.
            Return Me.BeginInvoke("fensavo_get_statistics_machine_date_3_0_I", New Object() {company_id, company_key, machine_id, start_date, stop_date}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_statistics_machine_date_3_0_I(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' The End method must receive the IAsyncResult from
            ' Beginfensavo_get_statistics_machine_date_3_0_I, not from the plain date variant.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_machine_date_3_0_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date)
            Me.fensavo_get_statistics_machine_date_3_0_IAsync(company_id, company_key, machine_id, start_date, stop_date, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_machine_date_3_0_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            If (Me.fensavo_get_statistics_machine_date_3_0_IOperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_machine_date_3_0_IOperationCompleted = AddressOf Me.Onfensavo_get_statistics_machine_date_3_0_IOperationCompleted
            End If
            ' userState can carry the requested date range, so a Completed handler can tell which
            ' range a given DataSet belongs to.
            Me.InvokeAsync("fensavo_get_statistics_machine_date_3_0_I", New Object() {company_id, company_key, machine_id, start_date, stop_date}, Me.fensavo_get_statistics_machine_date_3_0_IOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_statistics_machine_date_3_0_IOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_statistics_machine_date_3_0_ICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_statistics_machine_date_3_0_ICompleted(Me, New fensavo_get_statistics_machine_date_3_0_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_statistics_department_date", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_department_date(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
            ' department takes the slot machine_id fills in the other date operations. Index 2 is
            ' the department String, followed by start_date and stop_date at 3 and 4.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_department_date", New Object() {company_id, company_key, department, start_date, stop_date})
            ' Element 0 of the response holds the department statistics as a DataSet; a Nothing
            ' element stays Nothing after the cast.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_statistics_department_date(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Kept positionally identical to the blocking call: department third, then the two
            ' dates.
            Return Me.BeginInvoke("fensavo_get_statistics_department_date", New Object() {company_id, company_key, department, start_date, stop_date}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_statistics_department_date(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_department_dateAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal start_date As Date, ByVal stop_date As Date)
            ' Forwards with Nothing as userState, so a Completed handler cannot tell concurrent
            ' department requests started this way apart.
            Me.fensavo_get_statistics_department_dateAsync(company_id, company_key, department, start_date, stop_date, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_department_dateAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            If (Me.fensavo_get_statistics_department_dateOperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_department_dateOperationCompleted = AddressOf Me.Onfensavo_get_statistics_department_dateOperationCompleted
            End If
            ' Once InvokeAsync has been called, the request is handed to the base class. Only
            ' CancelAsync with the same userState can stop this operation's delivery through the
            ' Completed event.
            Me.InvokeAsync("fensavo_get_statistics_department_date", New Object() {company_id, company_key, department, start_date, stop_date}, Me.fensavo_get_statistics_department_dateOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_statistics_department_dateOperationCompleted(ByVal arg As Object)
            ' As with every handler here, the result is delivered only if
            ' fensavo_get_statistics_department_dateCompleted has a subscriber when the call
            ' finishes.
            If (Not (Me.fensavo_get_statistics_department_dateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed on unchanged, so a subscriber must check them
                ' before trusting the DataSet in Results.
                RaiseEvent fensavo_get_statistics_department_dateCompleted(Me, New fensavo_get_statistics_department_dateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
