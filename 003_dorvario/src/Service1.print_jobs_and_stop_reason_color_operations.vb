' Client-side calls to a remote SOAP web service, covering stop-reason color and description
' lookups for a machine, setup-time and SF41 queries returning DataSets, company name, unprinted
' jobs and newest pallet flag queries, and three print-job status updates. Every operation after
' the first is offered in four forms, and all of them run through the SoapHttpClientProtocol base
' class: a blocking method using Invoke, a Begin/End pair using BeginInvoke and EndInvoke, and two
' ...Async overloads using InvokeAsync that report back through a ...Completed event. The first
' operation appears here only in its Begin/End and event-based forms. Every request sends
' company_id and company_key first, then the operation's own arguments in the order of its
' method's parameters. On the event path each operation keeps one completion delegate in a field
' that is set on first use, and an On...OperationCompleted method turns the base class's
' InvokeCompletedEventArgs into that operation's own event args.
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
        Public Function Beginattention_get_control_backcolor_stopreason_red_yellow_green(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal strMachine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke starts the request and returns at once. The base class resolves the
            ' operation name against the methods of this class marked with a SOAP method
            ' attribute, so the string must match such a method's name exactly, and a name it
            ' cannot resolve makes the call throw. The array must follow that method's parameter
            ' order: company id, company key, then machine id.
            Return Me.BeginInvoke("attention_get_control_backcolor_stopreason_red_yellow_green", New Object() {strcompany_id, strcompany_key, strMachine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endattention_get_control_backcolor_stopreason_red_yellow_green(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke waits for the reply if it is still pending and rethrows here any SOAP
            ' fault or transport error from the request. Errors on the Begin/End path therefore
            ' surface only when this method is called with the IAsyncResult from the Begin method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 of the results is the operation's return value. With Option Strict Off
            ' this CType is a plain conversion, and a Nothing reply comes back as Nothing, not as
            ' an empty string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub attention_get_control_backcolor_stopreason_red_yellow_greenAsync(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal strMachine_id As String)
            ' Forwards with userState Nothing, so handlers of the completed event get no state
            ' with which to tell overlapping calls of this operation apart.
            Me.attention_get_control_backcolor_stopreason_red_yellow_greenAsync(strcompany_id, strcompany_key, strMachine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub attention_get_control_backcolor_stopreason_red_yellow_greenAsync(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal strMachine_id As String, ByVal userState As Object)
            ' The completion delegate is created only while the field is still Nothing, so the
            ' first call builds it and every later call reuses the same delegate.
            If (Me.attention_get_control_backcolor_stopreason_red_yellow_greenOperationCompleted Is Nothing) Then
                Me.attention_get_control_backcolor_stopreason_red_yellow_greenOperationCompleted = AddressOf Me.Onattention_get_control_backcolor_stopreason_red_yellow_greenOperationCompleted
            End If
            ' InvokeAsync returns at once. When the reply arrives, the base class calls the stored
            ' delegate through the synchronization context captured at this point, so in a Windows
            ' Forms or WPF client the completed event runs on the thread that made this call.
            ' userState comes back unchanged in the event args and is also the key that
            ' CancelAsync on the base class uses to find this call.
            Me.InvokeAsync("attention_get_control_backcolor_stopreason_red_yellow_green", New Object() {strcompany_id, strcompany_key, strMachine_id}, Me.attention_get_control_backcolor_stopreason_red_yellow_greenOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class's InvokeCompletedEventArgs typed as Object and raises this
        ''' operation's public event with its own event args type.
        ''' </summary>
        Private Sub Onattention_get_control_backcolor_stopreason_red_yellow_greenOperationCompleted(ByVal arg As Object)
            ' The hidden backing field of the event is Nothing while no handler is attached. In
            ' that case the reply, including any error or cancellation, is dropped without notice
            ' and no event args are built.
            If (Not (Me.attention_get_control_backcolor_stopreason_red_yellow_greenCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs; any other argument
                ' type would make this CType throw.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the event args as they
                ' are, and this proxy is passed as sender, so one handler can serve several proxy
                ' instances.
                RaiseEvent attention_get_control_backcolor_stopreason_red_yellow_greenCompleted(Me, New attention_get_control_backcolor_stopreason_red_yellow_greenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/attention_get_current_stop_reason_color", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function attention_get_current_stop_reason_color(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal strMachine_id As String) As String
            ' Invoke sends the request with the SOAP action and namespaces given in the attribute
            ' above and blocks the calling thread until the reply arrives. A fault returned by the
            ' service is thrown here as a SoapException, and a network failure as a WebException.
            Dim results() As Object = Me.Invoke("attention_get_current_stop_reason_color", New Object() {strcompany_id, strcompany_key, strMachine_id})
            ' The operation has no ByRef parameters, so results holds only the return value, at
            ' index 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginattention_get_current_stop_reason_color(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal strMachine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same request as the blocking method above, but without blocking. The
            ' callback, if one is given, runs when the request finishes and is not marshalled to
            ' the caller's synchronization context, unlike the completed event of the ...Async
            ' overloads.
            Return Me.BeginInvoke("attention_get_current_stop_reason_color", New Object() {strcompany_id, strcompany_key, strMachine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endattention_get_current_stop_reason_color(ByVal asyncResult As System.IAsyncResult) As String
            ' Blocks the calling thread if the reply is still pending. Call it once for each Begin
            ' call, including from inside the callback, so that the reply is read and any error is
            ' raised.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub attention_get_current_stop_reason_colorAsync(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal strMachine_id As String)
            ' Without a userState, overlapping calls can be matched to their events only by
            ' arrival order, and replies need not arrive in the order the calls were made.
            Me.attention_get_current_stop_reason_colorAsync(strcompany_id, strcompany_key, strMachine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub attention_get_current_stop_reason_colorAsync(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal strMachine_id As String, ByVal userState As Object)
            ' Each operation has its own delegate field, so the completion paths of different
            ' operations never share a callback.
            If (Me.attention_get_current_stop_reason_colorOperationCompleted Is Nothing) Then
                Me.attention_get_current_stop_reason_colorOperationCompleted = AddressOf Me.Onattention_get_current_stop_reason_colorOperationCompleted
            End If
            ' A fresh Object array is built for each call. String arguments are immutable, so
            ' changing the caller's variables after this line returns does not alter the request.
            Me.InvokeAsync("attention_get_current_stop_reason_color", New Object() {strcompany_id, strcompany_key, strMachine_id}, Me.attention_get_current_stop_reason_colorOperationCompleted, userState)
        End Sub
        
        Private Sub Onattention_get_current_stop_reason_colorOperationCompleted(ByVal arg As Object)
            ' The handler list is read only when the reply arrives, so a handler attached after
            ' the call was started still receives this result.
            If (Not (Me.attention_get_current_stop_reason_colorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The return string is not unpacked here; it stays at index 0 of the Results array
                ' that the event args carry.
                RaiseEvent attention_get_current_stop_reason_colorCompleted(Me, New attention_get_current_stop_reason_colorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_setup_time_by_p_order", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_setup_time_by_p_order(ByVal company_id As String, ByVal company_key As String, ByVal p_order As String) As System.Data.DataSet
            ' The reply is deserialized into a DataSet whose tables and columns come from the
            ' schema the service sends with it. p_order is the third element, after company id and
            ' key.
            Dim results() As Object = Me.Invoke("fensavo_get_setup_time_by_p_order", New Object() {company_id, company_key, p_order})
            ' A reply with no DataSet gives Nothing, so callers must check for it before reading
            ' Tables. A value of another type would make CType throw InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_setup_time_by_p_order(ByVal company_id As String, ByVal company_key As String, ByVal p_order As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Values are matched to the operation's parameters by position, not by name, so
            ' company_id, company_key and p_order must stay in this order.
            Return Me.BeginInvoke("fensavo_get_setup_time_by_p_order", New Object() {company_id, company_key, p_order}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_setup_time_by_p_order(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' A failed setup-time request throws here rather than in Begin, so a caller that never
            ' calls End never sees the error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same cast as in the blocking method. The DataSet returned is built from this one
            ' reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_setup_time_by_p_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal p_order As String)
            ' Reaches the same InvokeAsync path as the four-argument overload, with userState
            ' Nothing.
            Me.fensavo_get_setup_time_by_p_orderAsync(company_id, company_key, p_order, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_setup_time_by_p_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal p_order As String, ByVal userState As Object)
            If (Me.fensavo_get_setup_time_by_p_orderOperationCompleted Is Nothing) Then
                Me.fensavo_get_setup_time_by_p_orderOperationCompleted = AddressOf Me.Onfensavo_get_setup_time_by_p_orderOperationCompleted
            End If
            ' The completed event fires even when the request fails. The error then sits in the
            ' event args' Error property instead of being thrown.
            Me.InvokeAsync("fensavo_get_setup_time_by_p_order", New Object() {company_id, company_key, p_order}, Me.fensavo_get_setup_time_by_p_orderOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_setup_time_by_p_orderOperationCompleted(ByVal arg As Object)
            ' The DataSet travels inside Results and nothing is read from it here, so an empty or
            ' missing DataSet reaches the handler unchanged.
            If (Not (Me.fensavo_get_setup_time_by_p_orderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_setup_time_by_p_orderCompleted(Me, New fensavo_get_setup_time_by_p_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_SF41_info", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_SF41_info(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' Same three-argument shape as the stop-reason lookups, but the reply is a DataSet.
            ' machine_id is the third element of the array.
            Dim results() As Object = Me.Invoke("fensavo_get_SF41_info", New Object() {company_id, company_key, machine_id})
            ' CType passes a Nothing reply through as Nothing; only a value that is not a DataSet
            ' would throw.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_SF41_info(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The base class keeps callback and asyncState and hands them back through the
            ' IAsyncResult; asyncState is never sent to the service.
            Return Me.BeginInvoke("fensavo_get_SF41_info", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_SF41_info(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' The IAsyncResult must come from Beginfensavo_get_SF41_info, because EndInvoke reads
            ' the reply of whichever request that object tracks.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_SF41_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' Forwards with userState Nothing.
            Me.fensavo_get_SF41_infoAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_SF41_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' Lazy setup of this operation's completion delegate, as in the other operations.
            If (Me.fensavo_get_SF41_infoOperationCompleted Is Nothing) Then
                Me.fensavo_get_SF41_infoOperationCompleted = AddressOf Me.Onfensavo_get_SF41_infoOperationCompleted
            End If
            ' The name passed here must match the blocking fensavo_get_SF41_info method, which
            ' declares the action and namespaces used for the asynchronous request as well.
            Me.InvokeAsync("fensavo_get_SF41_info", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_SF41_infoOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_SF41_infoOperationCompleted(ByVal arg As Object)
            ' When no handler is attached to fensavo_get_SF41_infoCompleted, the DataSet from the
            ' reply is discarded.
            If (Not (Me.fensavo_get_SF41_infoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args receive the reply together with any error or cancellation flag,
                ' so handlers should check Error before using the result.
                RaiseEvent fensavo_get_SF41_infoCompleted(Me, New fensavo_get_SF41_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_company_name", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_company_name(ByVal company_id As String, ByVal company_key As String) As String
            ' Takes only the company id and key, so the array holds exactly two elements, matching
            ' the two parameters of this method.
            Dim results() As Object = Me.Invoke("fensavo_get_company_name", New Object() {company_id, company_key})
            ' The service's string reply sits at index 0, and Nothing is passed on as Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_company_name(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The two-element array here has to stay identical to the one in the blocking method,
            ' since both calls describe the same operation.
            Return Me.BeginInvoke("fensavo_get_company_name", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_company_name(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows any error from the request started by Beginfensavo_get_company_name.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_company_nameAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with userState Nothing.
            Me.fensavo_get_company_nameAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_company_nameAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_company_nameOperationCompleted Is Nothing) Then
                Me.fensavo_get_company_nameOperationCompleted = AddressOf Me.Onfensavo_get_company_nameOperationCompleted
            End If
            ' Only the two identifying values are sent; userState stays on the client and comes
            ' back in the event args.
            Me.InvokeAsync("fensavo_get_company_name", New Object() {company_id, company_key}, Me.fensavo_get_company_nameOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_company_nameOperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is attached.
            If (Not (Me.fensavo_get_company_nameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the company-name event args from the base class's completion data.
                RaiseEvent fensavo_get_company_nameCompleted(Me, New fensavo_get_company_nameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_reason_description", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_stop_reason_description(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As String
            ' Sends the same three values as the stop-reason color call, but names a different
            ' operation, and that name alone decides which reply the service sends back.
            Dim results() As Object = Me.Invoke("fensavo_get_stop_reason_description", New Object() {company_id, company_key, machine_id})
            ' Returns the reply string unchanged, or Nothing if the service sent none.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_stop_reason_description(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Keeps the same argument order as the blocking call: company_id, company_key,
            ' machine_id.
            Return Me.BeginInvoke("fensavo_get_stop_reason_description", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_stop_reason_description(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for and returns the description reply, rethrowing any error from the request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_reason_descriptionAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' Forwards with userState Nothing.
            Me.fensavo_get_stop_reason_descriptionAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_reason_descriptionAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_stop_reason_descriptionOperationCompleted Is Nothing) Then
                Me.fensavo_get_stop_reason_descriptionOperationCompleted = AddressOf Me.Onfensavo_get_stop_reason_descriptionOperationCompleted
            End If
            ' The stored delegate routes the reply back to
            ' Onfensavo_get_stop_reason_descriptionOperationCompleted.
            Me.InvokeAsync("fensavo_get_stop_reason_description", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_stop_reason_descriptionOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_stop_reason_descriptionOperationCompleted(ByVal arg As Object)
            ' With no handler attached, a failed description request goes unreported on this path.
            If (Not (Me.fensavo_get_stop_reason_descriptionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The description string stays inside Results, at index 0.
                RaiseEvent fensavo_get_stop_reason_descriptionCompleted(Me, New fensavo_get_stop_reason_descriptionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_unprinted_jobs", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_unprinted_jobs(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Sends only the company id and key. The reply is a DataSet of jobs, and its contents
            ' are not checked here.
            Dim results() As Object = Me.Invoke("fensavo_get_unprinted_jobs", New Object() {company_id, company_key})
            ' An empty DataSet and a Nothing reply are different outcomes, and callers need to
            ' handle both.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_unprinted_jobs(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the unprinted-jobs query, with the same two-element array as the
            ' blocking call.
            Return Me.BeginInvoke("fensavo_get_unprinted_jobs", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_unprinted_jobs(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Any fault from the query is thrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_unprinted_jobsAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with userState Nothing.
            Me.fensavo_get_unprinted_jobsAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_unprinted_jobsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_unprinted_jobsOperationCompleted Is Nothing) Then
                Me.fensavo_get_unprinted_jobsOperationCompleted = AddressOf Me.Onfensavo_get_unprinted_jobsOperationCompleted
            End If
            ' The request is queued and this method returns without waiting. The result arrives
            ' through fensavo_get_unprinted_jobsCompleted.
            Me.InvokeAsync("fensavo_get_unprinted_jobs", New Object() {company_id, company_key}, Me.fensavo_get_unprinted_jobsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_unprinted_jobsOperationCompleted(ByVal arg As Object)
            ' Handlers attached before the reply arrives are the ones that receive it.
            If (Not (Me.fensavo_get_unprinted_jobsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The jobs DataSet is passed to handlers through Results, together with the error
                ' and cancellation state.
                RaiseEvent fensavo_get_unprinted_jobsCompleted(Me, New fensavo_get_unprinted_jobsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_newest_pallet_flag", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_newest_pallet_flag(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Same two-argument shape as the unprinted-jobs query, but a separate operation with
            ' its own DataSet reply.
            Dim results() As Object = Me.Invoke("fensavo_get_newest_pallet_flag", New Object() {company_id, company_key})
            ' Nothing stays Nothing; a value of another type would throw InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_newest_pallet_flag(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array must match the two parameters of fensavo_get_newest_pallet_flag.
            Return Me.BeginInvoke("fensavo_get_newest_pallet_flag", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_newest_pallet_flag(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Returns the reply DataSet, or rethrows the request's error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_newest_pallet_flagAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with userState Nothing.
            Me.fensavo_get_newest_pallet_flagAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_newest_pallet_flagAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_newest_pallet_flagOperationCompleted Is Nothing) Then
                Me.fensavo_get_newest_pallet_flagOperationCompleted = AddressOf Me.Onfensavo_get_newest_pallet_flagOperationCompleted
            End If
            ' The base class runs the request in the background and later calls the stored
            ' delegate.
            Me.InvokeAsync("fensavo_get_newest_pallet_flag", New Object() {company_id, company_key}, Me.fensavo_get_newest_pallet_flagOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_newest_pallet_flagOperationCompleted(ByVal arg As Object)
            ' The reply is dropped when no handler is attached.
            If (Not (Me.fensavo_get_newest_pallet_flagCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The pallet-flag DataSet is handed on inside Results.
                RaiseEvent fensavo_get_newest_pallet_flagCompleted(Me, New fensavo_get_newest_pallet_flagCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_set_print_job_status", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_set_print_job_status(ByVal company_id As String, ByVal company_key As String, ByVal strPrintText As String, ByVal dtDate As Date, ByVal strStatus As String) As String
            ' dtDate is a Date, which is a value type, so a value is always sent and a caller
            ' passing Nothing sends Date.MinValue. The five values are boxed into the array in the
            ' order company_id, company_key, strPrintText, dtDate, strStatus.
            Dim results() As Object = Me.Invoke("fensavo_set_print_job_status", New Object() {company_id, company_key, strPrintText, dtDate, strStatus})
            ' The reply string is returned without being checked; interpreting it is left to the
            ' caller.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_set_print_job_status(ByVal company_id As String, ByVal company_key As String, ByVal strPrintText As String, ByVal dtDate As Date, ByVal strStatus As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same five values in the same order as the blocking call, with dtDate boxed as a
            ' Date.
            Return Me.BeginInvoke("fensavo_set_print_job_status", New Object() {company_id, company_key, strPrintText, dtDate, strStatus}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_set_print_job_status(ByVal asyncResult As System.IAsyncResult) As String
            ' Blocks until the status update has been answered, and rethrows any fault from the
            ' service.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_set_print_job_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal strPrintText As String, ByVal dtDate As Date, ByVal strStatus As String)
            ' Forwards with userState Nothing, so status updates started this way cannot be
            ' cancelled individually by state.
            Me.fensavo_set_print_job_statusAsync(company_id, company_key, strPrintText, dtDate, strStatus, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_set_print_job_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal strPrintText As String, ByVal dtDate As Date, ByVal strStatus As String, ByVal userState As Object)
            ' Lazily stores the completion delegate for the status update.
            If (Me.fensavo_set_print_job_statusOperationCompleted Is Nothing) Then
                Me.fensavo_set_print_job_statusOperationCompleted = AddressOf Me.Onfensavo_set_print_job_statusOperationCompleted
            End If
            ' Completion of a status update is reported only through
            ' fensavo_set_print_job_statusCompleted.
            Me.InvokeAsync("fensavo_set_print_job_status", New Object() {company_id, company_key, strPrintText, dtDate, strStatus}, Me.fensavo_set_print_job_statusOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_set_print_job_statusOperationCompleted(ByVal arg As Object)
            ' Without a handler, a failed status update is silently lost on this path.
            If (Not (Me.fensavo_set_print_job_statusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The reply string and any error are packed into
                ' fensavo_set_print_job_statusCompletedEventArgs.
                RaiseEvent fensavo_set_print_job_statusCompleted(Me, New fensavo_set_print_job_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_set_print_job_status_21_13_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_set_print_job_status_21_13_0(ByVal company_id As String, ByVal company_key As String, ByVal strPrintText As String, ByVal dtDate As Date, ByVal strStatus As String, ByVal strAlternative_printer As String, ByVal record_no As Integer) As String
            ' The numeric suffix is part of the operation name and its SOAP action. This is a
            ' separate operation from fensavo_set_print_job_status and adds strAlternative_printer
            ' and record_no, so the suffix must stay exactly as it is in the string and the method
            ' name.
            Dim results() As Object = Me.Invoke("fensavo_set_print_job_status_21_13_0", New Object() {company_id, company_key, strPrintText, dtDate, strStatus, strAlternative_printer, record_no})
            ' Returns the service's reply string unchanged. record_no, boxed as an Integer, was
            ' sent last, after strAlternative_printer.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_set_print_job_status_21_13_0(ByVal company_id As String, ByVal company_key As String, ByVal strPrintText As String, ByVal dtDate As Date, ByVal strStatus As String, ByVal strAlternative_printer As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array must mirror all seven parameters: company_id, company_key, strPrintText,
            ' dtDate, strStatus, strAlternative_printer, record_no. For example, record_no 42
            ' becomes the seventh element, boxed as Integer, and a caller passing Nothing for it
            ' sends 0.
            Return Me.BeginInvoke("fensavo_set_print_job_status_21_13_0", New Object() {company_id, company_key, strPrintText, dtDate, strStatus, strAlternative_printer, record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_set_print_job_status_21_13_0(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows any error from the seven-argument status update.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_set_print_job_status_21_13_0Async(ByVal company_id As String, ByVal company_key As String, ByVal strPrintText As String, ByVal dtDate As Date, ByVal strStatus As String, ByVal strAlternative_printer As String, ByVal record_no As Integer)
            ' Forwards all seven values with userState Nothing.
            Me.fensavo_set_print_job_status_21_13_0Async(company_id, company_key, strPrintText, dtDate, strStatus, strAlternative_printer, record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_set_print_job_status_21_13_0Async(ByVal company_id As String, ByVal company_key As String, ByVal strPrintText As String, ByVal dtDate As Date, ByVal strStatus As String, ByVal strAlternative_printer As String, ByVal record_no As Integer, ByVal userState As Object)
            ' This operation has its own delegate field, separate from the one for
            ' fensavo_set_print_job_status.
            If (Me.fensavo_set_print_job_status_21_13_0OperationCompleted Is Nothing) Then
                Me.fensavo_set_print_job_status_21_13_0OperationCompleted = AddressOf Me.Onfensavo_set_print_job_status_21_13_0OperationCompleted
            End If
            ' Uses the same seven-element order as the blocking method.
            Me.InvokeAsync("fensavo_set_print_job_status_21_13_0", New Object() {company_id, company_key, strPrintText, dtDate, strStatus, strAlternative_printer, record_no}, Me.fensavo_set_print_job_status_21_13_0OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_set_print_job_status_21_13_0OperationCompleted(ByVal arg As Object)
            ' Checks for handlers of fensavo_set_print_job_status_21_13_0Completed only, not of
            ' the other status events.
            If (Not (Me.fensavo_set_print_job_status_21_13_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The reply reaches handlers through this operation's own event args type.
                RaiseEvent fensavo_set_print_job_status_21_13_0Completed(Me, New fensavo_set_print_job_status_21_13_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_set_print_job_status_15_2_159", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_set_print_job_status_15_2_159(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal strStatus As String) As String
            ' Identifies the job by record_no instead of print text and date, and puts record_no
            ' before strStatus, whereas the _21_13_0 operation puts record_no last. For record_no
            ' 42 and status S, the array is company_id, company_key, 42, S.
            Dim results() As Object = Me.Invoke("fensavo_set_print_job_status_15_2_159", New Object() {company_id, company_key, record_no, strStatus})
            ' Returns the reply string at index 0, or Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_set_print_job_status_15_2_159(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal strStatus As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' record_no stays third and strStatus fourth, matching this method's own signature
            ' rather than that of the other status operations.
            Return Me.BeginInvoke("fensavo_set_print_job_status_15_2_159", New Object() {company_id, company_key, record_no, strStatus}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_set_print_job_status_15_2_159(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows any error from the record-number status update.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_set_print_job_status_15_2_159Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal strStatus As String)
            ' Forwards with userState Nothing.
            Me.fensavo_set_print_job_status_15_2_159Async(company_id, company_key, record_no, strStatus, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_set_print_job_status_15_2_159Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal strStatus As String, ByVal userState As Object)
            ' Lazily stores this operation's completion delegate.
            If (Me.fensavo_set_print_job_status_15_2_159OperationCompleted Is Nothing) Then
                Me.fensavo_set_print_job_status_15_2_159OperationCompleted = AddressOf Me.Onfensavo_set_print_job_status_15_2_159OperationCompleted
            End If
            ' The request runs in the background, and the result arrives through
            ' fensavo_set_print_job_status_15_2_159Completed.
            Me.InvokeAsync("fensavo_set_print_job_status_15_2_159", New Object() {company_id, company_key, record_no, strStatus}, Me.fensavo_set_print_job_status_15_2_159OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_set_print_job_status_15_2_159OperationCompleted(ByVal arg As Object)
            ' No event args are built when no handler is attached.
            If (Not (Me.fensavo_set_print_job_status_15_2_159CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the completion data into this operation's event args and raises its event
                ' with this proxy as sender.
                RaiseEvent fensavo_set_print_job_status_15_2_159Completed(Me, New fensavo_set_print_job_status_15_2_159CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
