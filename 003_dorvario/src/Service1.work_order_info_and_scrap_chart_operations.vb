' Wraps remote SOAP operations on machine selection, stop reasons, work orders, scrap charts and
' card history as methods of the Service1 client. Each operation comes in up to three shapes: a
' blocking method that goes through Invoke, a Begin/End pair over BeginInvoke and EndInvoke, and
' an Async overload pair over InvokeAsync that reports back through a Completed event. Every shape
' packs its arguments into an Object array in declared parameter order, with company_id and
' company_key first, under the operation's name string. The blocking and End methods cast element
' 0 of the returned array to the result type. The Async path keeps one completion delegate per
' operation in a field of the instance, created on first use, which routes the response to a
' private handler that raises the public event.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Function Beginget_machine_selection(ByVal company_id As String, ByVal company_key As String, ByVal machine_from As String, ByVal machine_to As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal line_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke resolves this name string against the SOAP method metadata of this
            ' client type, so it must match the operation name exactly. The eleven values are
            ' matched to parameters by position only, so swapping two entries, such as
            ' category_from and zone_from, sends each value under the other's element without any
            ' error.
            Return Me.BeginInvoke("get_machine_selection", New Object() {company_id, company_key, machine_from, machine_to, department_from, department_to, category_from, category_to, zone_from, zone_to, line_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endget_machine_selection(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits if the request has not finished yet, and rethrows here any SOAP
            ' fault or transport error raised while the call ran. asyncResult must be the object
            ' returned by Beginget_machine_selection on this same client.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 holds the operation's return value. The cast yields Nothing if that
            ' element is Nothing, so callers should test the data set before reading its tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub get_machine_selectionAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_from As String, ByVal machine_to As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal line_no As String)
            ' Passing Nothing as userState lets any number of these calls be pending at once, but
            ' their Completed events then cannot be told apart by UserState.
            Me.get_machine_selectionAsync(company_id, company_key, machine_from, machine_to, department_from, department_to, category_from, category_to, zone_from, zone_to, line_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub get_machine_selectionAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_from As String, ByVal machine_to As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal line_no As String, ByVal userState As Object)
            ' The delegate is built only on the first Async call and kept in a field of this
            ' instance, so later calls reuse the same delegate to the private completion handler.
            If (Me.get_machine_selectionOperationCompleted Is Nothing) Then
                Me.get_machine_selectionOperationCompleted = AddressOf Me.Onget_machine_selectionOperationCompleted
            End If
            ' InvokeAsync returns at once and runs the delegate through the synchronization
            ' context captured at this call, which is the UI thread when called from a Windows
            ' Forms thread. A userState other than Nothing must differ from that of every other
            ' call still pending on this client, or InvokeAsync throws an ArgumentException.
            Me.InvokeAsync("get_machine_selection", New Object() {company_id, company_key, machine_from, machine_to, department_from, department_to, category_from, category_to, zone_from, zone_to, line_no}, Me.get_machine_selectionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs through the context captured by InvokeAsync, with arg being the
        ''' InvokeCompletedEventArgs that InvokeAsync hands to its callback.
        ''' </summary>
        Private Sub Onget_machine_selectionOperationCompleted(ByVal arg As Object)
            ' The event's backing field is Nothing while no handler is attached, so in that case
            ' the response, including any error it carries, is discarded here.
            If (Not (Me.get_machine_selectionCompletedEvent) Is Nothing) Then
                ' The cast gives typed access to Results, Error, Cancelled and UserState for
                ' building the operation-specific event arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed call does not throw at this point; its exception travels in
                ' invokeArgs.Error, so handlers must check Error and Cancelled before using the
                ' result.
                RaiseEvent get_machine_selectionCompleted(Me, New get_machine_selectionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/get_stop_reason_list_result", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function get_stop_reason_list_result(ByVal company_id As String, ByVal company_key As String, ByVal group_by_option As String, ByVal stop_reason As String, ByVal username As String, ByVal table_name As String) As System.Data.DataSet
            ' Invoke blocks the calling thread until the whole response is read. It throws a
            ' SoapException for a server fault and a WebException for a transport failure, so the
            ' cast below runs only after a successful exchange.
            Dim results() As Object = Me.Invoke("get_stop_reason_list_result", New Object() {company_id, company_key, group_by_option, stop_reason, username, table_name})
            ' The six values were sent as company_id, company_key, group_by_option, stop_reason,
            ' username, table_name, in that order. The data set comes back as the server built it;
            ' this method does not look inside it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginget_stop_reason_list_result(ByVal company_id As String, ByVal company_key As String, ByVal group_by_option As String, ByVal stop_reason As String, ByVal username As String, ByVal table_name As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The name string and the argument order must match get_stop_reason_list_result
            ' exactly, because BeginInvoke takes the action, namespaces and element names from
            ' that method's attributes.
            Return Me.BeginInvoke("get_stop_reason_list_result", New Object() {company_id, company_key, group_by_option, stop_reason, username, table_name}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endget_stop_reason_list_result(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Each result from Beginget_stop_reason_list_result should be passed here once; this
            ' is where a fault raised during the call surfaces as an exception.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' For example, if the server sends no data set, element 0 is Nothing and the method
            ' returns Nothing rather than an empty data set.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub get_stop_reason_list_resultAsync(ByVal company_id As String, ByVal company_key As String, ByVal group_by_option As String, ByVal stop_reason As String, ByVal username As String, ByVal table_name As String)
            ' Delegates to the overload below with Nothing as the state object, so this form can
            ' be called any number of times without waiting for earlier calls.
            Me.get_stop_reason_list_resultAsync(company_id, company_key, group_by_option, stop_reason, username, table_name, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub get_stop_reason_list_resultAsync(ByVal company_id As String, ByVal company_key As String, ByVal group_by_option As String, ByVal stop_reason As String, ByVal username As String, ByVal table_name As String, ByVal userState As Object)
            ' The delegate is created lazily on the first call and reused afterwards, so the
            ' handler below is bound once per client instance.
            If (Me.get_stop_reason_list_resultOperationCompleted Is Nothing) Then
                Me.get_stop_reason_list_resultOperationCompleted = AddressOf Me.Onget_stop_reason_list_resultOperationCompleted
            End If
            ' Carries the same six values as the blocking call. The response reaches
            ' Onget_stop_reason_list_resultOperationCompleted and not the caller of this method.
            Me.InvokeAsync("get_stop_reason_list_result", New Object() {company_id, company_key, group_by_option, stop_reason, username, table_name}, Me.get_stop_reason_list_resultOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges InvokeAsync's untyped callback to the typed get_stop_reason_list_resultCompleted
        ''' event.
        ''' </summary>
        Private Sub Onget_stop_reason_list_resultOperationCompleted(ByVal arg As Object)
            ' With no subscribers the result is dropped, so attach a handler before calling the
            ' Async method if the result matters.
            If (Not (Me.get_stop_reason_list_resultCompletedEvent) Is Nothing) Then
                ' arg is the InvokeCompletedEventArgs built by InvokeAsync, so this cast matches
                ' what InvokeAsync passes.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is whatever object was passed to the Async overload, or Nothing when
                ' the short overload was used.
                RaiseEvent get_stop_reason_list_resultCompleted(Me, New get_stop_reason_list_resultCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_work_order_info", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_work_order_info(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal p_order As Long) As System.Data.DataSet
            ' p_order is a Long, so it is serialized as a 64-bit integer element; card_no must
            ' stay before p_order to match the parameter order of fensavo_get_work_order_info.
            Dim results() As Object = Me.Invoke("fensavo_get_work_order_info", New Object() {company_id, company_key, card_no, p_order})
            ' The cast returns the data set exactly as deserialized from the response body, or
            ' Nothing if element 0 was Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_work_order_info(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal p_order As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same four values as the blocking call. callback may be Nothing, in which
            ' case the caller must later pass the returned IAsyncResult to
            ' Endfensavo_get_work_order_info to collect the result.
            Return Me.BeginInvoke("fensavo_get_work_order_info", New Object() {company_id, company_key, card_no, p_order}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_work_order_info(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke can be called before the operation is done and then waits for it; any
            ' fault raised during the call is thrown from here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same cast as the blocking form, so both paths return Nothing in the same situations.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_work_order_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal p_order As Long)
            ' Forwards with Nothing as userState; use the longer overload to tag concurrent
            ' lookups, for example one per card_no.
            Me.fensavo_get_work_order_infoAsync(company_id, company_key, card_no, p_order, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_work_order_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal p_order As Long, ByVal userState As Object)
            ' The delegate to Onfensavo_get_work_order_infoOperationCompleted is created only once
            ' per instance and kept for every later Async call.
            If (Me.fensavo_get_work_order_infoOperationCompleted Is Nothing) Then
                Me.fensavo_get_work_order_infoOperationCompleted = AddressOf Me.Onfensavo_get_work_order_infoOperationCompleted
            End If
            ' The Long p_order is boxed into the Object array here just as in the blocking call,
            ' so both paths send the same request body.
            Me.InvokeAsync("fensavo_get_work_order_info", New Object() {company_id, company_key, card_no, p_order}, Me.fensavo_get_work_order_infoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts InvokeAsync's completion into the fensavo_get_work_order_infoCompleted event on
        ''' the captured context.
        ''' </summary>
        Private Sub Onfensavo_get_work_order_infoOperationCompleted(ByVal arg As Object)
            ' Nothing here means no handler is attached, and the event is not raised for this
            ' response.
            If (Not (Me.fensavo_get_work_order_infoCompletedEvent) Is Nothing) Then
                ' The arg object comes from InvokeAsync and carries the result array, any
                ' exception, the cancelled flag and the caller's state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is passed on as it is; the event arguments hold element 0
                ' as the returned data set.
                RaiseEvent fensavo_get_work_order_infoCompleted(Me, New fensavo_get_work_order_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_work_order_info_on_machine", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_work_order_info_on_machine(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal p_order As Long, ByVal machine_id As String) As System.Data.DataSet
            ' This sends the same request as fensavo_get_work_order_info, with machine_id added.
            ' machine_id must stay last in the array to match the parameter order.
            Dim results() As Object = Me.Invoke("fensavo_get_work_order_info_on_machine", New Object() {company_id, company_key, card_no, p_order, machine_id})
            ' As in fensavo_get_work_order_info, a Nothing in element 0 is returned as Nothing
            ' rather than raising an error.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_work_order_info_on_machine(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal p_order As Long, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The five-element array must keep machine_id after p_order, matching the parameters
            ' of fensavo_get_work_order_info_on_machine.
            Return Me.BeginInvoke("fensavo_get_work_order_info_on_machine", New Object() {company_id, company_key, card_no, p_order, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_work_order_info_on_machine(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Faults from the machine-specific lookup surface here, not in the callback given to
            ' the Begin method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 is the only value read; the method declares no ByRef parameters, so
            ' nothing else in the array is used.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_work_order_info_on_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal p_order As Long, ByVal machine_id As String)
            ' Passes Nothing as userState, so lookups for several machines started this way cannot
            ' be told apart by UserState in the completion event.
            Me.fensavo_get_work_order_info_on_machineAsync(company_id, company_key, card_no, p_order, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_work_order_info_on_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal p_order As Long, ByVal machine_id As String, ByVal userState As Object)
            ' The handler delegate is made once and stored in its own field, separate from the one
            ' used by fensavo_get_work_order_infoAsync, so each event fires only for its own
            ' operation.
            If (Me.fensavo_get_work_order_info_on_machineOperationCompleted Is Nothing) Then
                Me.fensavo_get_work_order_info_on_machineOperationCompleted = AddressOf Me.Onfensavo_get_work_order_info_on_machineOperationCompleted
            End If
            ' Sends the same five values as the blocking form; the response is delivered later
            ' through the Completed event.
            Me.InvokeAsync("fensavo_get_work_order_info_on_machine", New Object() {company_id, company_key, card_no, p_order, machine_id}, Me.fensavo_get_work_order_info_on_machineOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises fensavo_get_work_order_info_on_machineCompleted through the context captured when
        ''' the Async call started.
        ''' </summary>
        Private Sub Onfensavo_get_work_order_info_on_machineOperationCompleted(ByVal arg As Object)
            ' If nothing subscribes to the event, this response is discarded.
            If (Not (Me.fensavo_get_work_order_info_on_machineCompletedEvent) Is Nothing) Then
                ' The cast relies on InvokeAsync always passing an InvokeCompletedEventArgs to the
                ' callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is passed on rather than thrown, so a failed lookup still raises the event
                ' and handlers must check Error.
                RaiseEvent fensavo_get_work_order_info_on_machineCompleted(Me, New fensavo_get_work_order_info_on_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/get_historical_orders_by_part_no", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function get_historical_orders_by_part_no(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal machine_id As String, ByVal op_number As Integer) As System.Data.DataSet
            ' op_number is an Integer and goes out as a 32-bit value, unlike the Long p_order in
            ' the work order calls; machine_id sits between part_no and op_number and must stay
            ' there.
            Dim results() As Object = Me.Invoke("get_historical_orders_by_part_no", New Object() {company_id, company_key, part_no, machine_id, op_number})
            ' Returns the historical orders data set as deserialized, or Nothing if element 0 was
            ' Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginget_historical_orders_by_part_no(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal machine_id As String, ByVal op_number As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Five values in the same positions as the blocking call; any reordering changes which
            ' element the server reads as part_no or machine_id.
            Return Me.BeginInvoke("get_historical_orders_by_part_no", New Object() {company_id, company_key, part_no, machine_id, op_number}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endget_historical_orders_by_part_no(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Must receive the IAsyncResult from Beginget_historical_orders_by_part_no; errors
            ' raised during the call are thrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The End form casts exactly like the blocking form, so both give the same result for
            ' the same response.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub get_historical_orders_by_part_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal machine_id As String, ByVal op_number As Integer)
            ' Uses Nothing as state, so this form suits one pending request or callers that do not
            ' need to match responses to requests.
            Me.get_historical_orders_by_part_noAsync(company_id, company_key, part_no, machine_id, op_number, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub get_historical_orders_by_part_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal machine_id As String, ByVal op_number As Integer, ByVal userState As Object)
            ' Lazily binds Onget_historical_orders_by_part_noOperationCompleted once per client
            ' instance.
            If (Me.get_historical_orders_by_part_noOperationCompleted Is Nothing) Then
                Me.get_historical_orders_by_part_noOperationCompleted = AddressOf Me.Onget_historical_orders_by_part_noOperationCompleted
            End If
            ' If a userState other than Nothing is reused while an earlier call with it is still
            ' running, InvokeAsync throws instead of sending.
            Me.InvokeAsync("get_historical_orders_by_part_no", New Object() {company_id, company_key, part_no, machine_id, op_number}, Me.get_historical_orders_by_part_noOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Routes the completed call to the get_historical_orders_by_part_noCompleted event.
        ''' </summary>
        Private Sub Onget_historical_orders_by_part_noOperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is attached.
            If (Not (Me.get_historical_orders_by_part_noCompletedEvent) Is Nothing) Then
                ' Typed view of the callback argument supplied by InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The new event arguments receive the results array, the error, the cancelled flag
                ' and the state object unchanged.
                RaiseEvent get_historical_orders_by_part_noCompleted(Me, New get_historical_orders_by_part_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_attention_get_current_and_next_order_t" & _ 
            "ool_tip", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_attention_get_current_and_next_order_tool_tip(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As String
            ' The SOAP action in the attribute above is written as two string pieces joined by &,
            ' which form one constant, so the action sent is the unbroken operation name. The name
            ' passed to Invoke here must be that same full name.
            Dim results() As Object = Me.Invoke("fensavo_attention_get_current_and_next_order_tool_tip", New Object() {company_id, company_key, machine_id})
            ' This operation returns a String rather than a data set; a Nothing in element 0
            ' becomes a Nothing string, so display code should allow for it.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_attention_get_current_and_next_order_tool_tip(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Only three values are sent: the two company values and machine_id.
            Return Me.BeginInvoke("fensavo_attention_get_current_and_next_order_tool_tip", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_attention_get_current_and_next_order_tool_tip(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for and completes the tool tip request; a server fault is thrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same String cast as the blocking form.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_attention_get_current_and_next_order_tool_tipAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' Forwards with Nothing as state; a tool tip request for each of several machines
            ' started this way cannot be matched by UserState.
            Me.fensavo_attention_get_current_and_next_order_tool_tipAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_attention_get_current_and_next_order_tool_tipAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' The delegate is stored once and reused for every later tool tip request on this
            ' instance.
            If (Me.fensavo_attention_get_current_and_next_order_tool_tipOperationCompleted Is Nothing) Then
                Me.fensavo_attention_get_current_and_next_order_tool_tipOperationCompleted = AddressOf Me.Onfensavo_attention_get_current_and_next_order_tool_tipOperationCompleted
            End If
            ' The string result is delivered through
            ' fensavo_attention_get_current_and_next_order_tool_tipCompleted, not returned to this
            ' caller.
            Me.InvokeAsync("fensavo_attention_get_current_and_next_order_tool_tip", New Object() {company_id, company_key, machine_id}, Me.fensavo_attention_get_current_and_next_order_tool_tipOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the tool tip operation, run through the captured synchronization
        ''' context.
        ''' </summary>
        Private Sub Onfensavo_attention_get_current_and_next_order_tool_tipOperationCompleted(ByVal arg As Object)
            ' Without a handler attached, the tool tip text is discarded.
            If (Not (Me.fensavo_attention_get_current_and_next_order_tool_tipCompletedEvent) Is Nothing) Then
                ' Obtains the InvokeCompletedEventArgs produced by InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array, holding the tool tip string at element 0, is passed unchanged
                ' into the event arguments.
                RaiseEvent fensavo_attention_get_current_and_next_order_tool_tipCompleted(Me, New fensavo_attention_get_current_and_next_order_tool_tipCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_scrap_chart", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_scrap_chart(ByVal company_id As String, ByVal company_key As String, ByVal machine_from As String, ByVal machine_to As String, ByVal strDepartment_from As String, ByVal strDepartment_to As String, ByVal strzone_from As String, ByVal strzone_to As String, ByVal strcategory_from As String, ByVal strcategory_to As String, ByVal strShift_from As String, ByVal strshift_to As String, ByVal dtdate_from As Date, ByVal dtDate_to As Date, ByVal strCard_no() As String, ByVal strScrap_reason As String) As System.Data.DataSet
            ' Sixteen values, counted from zero: dtdate_from and dtDate_to sit at 12 and 13 and go
            ' out as XML dateTime values, and strCard_no at 14 goes out as a repeated list of
            ' strings. The ranges here run department, zone, category, while get_machine_selection
            ' sends category before zone, so copying an argument list between the two swaps those
            ' ranges.
            Dim results() As Object = Me.Invoke("fensavo_scrap_chart", New Object() {company_id, company_key, machine_from, machine_to, strDepartment_from, strDepartment_to, strzone_from, strzone_to, strcategory_from, strcategory_to, strShift_from, strshift_to, dtdate_from, dtDate_to, strCard_no, strScrap_reason})
            ' Returns the scrap chart data set, or Nothing if element 0 was Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_scrap_chart(ByVal company_id As String, ByVal company_key As String, ByVal machine_from As String, ByVal machine_to As String, ByVal strDepartment_from As String, ByVal strDepartment_to As String, ByVal strzone_from As String, ByVal strzone_to As String, ByVal strcategory_from As String, ByVal strcategory_to As String, ByVal strShift_from As String, ByVal strshift_to As String, ByVal dtdate_from As Date, ByVal dtDate_to As Date, ByVal strCard_no() As String, ByVal strScrap_reason As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array must mirror the sixteen parameters of fensavo_scrap_chart exactly, since
            ' BeginInvoke takes the element names from that method's signature.
            Return Me.BeginInvoke("fensavo_scrap_chart", New Object() {company_id, company_key, machine_from, machine_to, strDepartment_from, strDepartment_to, strzone_from, strzone_to, strcategory_from, strcategory_to, strShift_from, strshift_to, dtdate_from, dtDate_to, strCard_no, strScrap_reason}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_scrap_chart(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Completes a scrap chart request started by Beginfensavo_scrap_chart; faults surface
            ' here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The cast is the same as in the blocking method, so results do not differ between the
            ' two paths.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_scrap_chartAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_from As String, ByVal machine_to As String, ByVal strDepartment_from As String, ByVal strDepartment_to As String, ByVal strzone_from As String, ByVal strzone_to As String, ByVal strcategory_from As String, ByVal strcategory_to As String, ByVal strShift_from As String, ByVal strshift_to As String, ByVal dtdate_from As Date, ByVal dtDate_to As Date, ByVal strCard_no() As String, ByVal strScrap_reason As String)
            ' Passes Nothing as userState, so several scrap charts started this way can be pending
            ' at once but cannot be told apart by UserState.
            Me.fensavo_scrap_chartAsync(company_id, company_key, machine_from, machine_to, strDepartment_from, strDepartment_to, strzone_from, strzone_to, strcategory_from, strcategory_to, strShift_from, strshift_to, dtdate_from, dtDate_to, strCard_no, strScrap_reason, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_scrap_chartAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_from As String, ByVal machine_to As String, ByVal strDepartment_from As String, ByVal strDepartment_to As String, ByVal strzone_from As String, ByVal strzone_to As String, ByVal strcategory_from As String, ByVal strcategory_to As String, ByVal strShift_from As String, ByVal strshift_to As String, ByVal dtdate_from As Date, ByVal dtDate_to As Date, ByVal strCard_no() As String, ByVal strScrap_reason As String, ByVal userState As Object)
            ' Creates the scrap chart completion delegate once, then keeps it for later calls.
            If (Me.fensavo_scrap_chartOperationCompleted Is Nothing) Then
                Me.fensavo_scrap_chartOperationCompleted = AddressOf Me.Onfensavo_scrap_chartOperationCompleted
            End If
            ' strCard_no is placed in the array as one element holding the array of card numbers,
            ' not spread into separate elements.
            Me.InvokeAsync("fensavo_scrap_chart", New Object() {company_id, company_key, machine_from, machine_to, strDepartment_from, strDepartment_to, strzone_from, strzone_to, strcategory_from, strcategory_to, strShift_from, strshift_to, dtdate_from, dtDate_to, strCard_no, strScrap_reason}, Me.fensavo_scrap_chartOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the InvokeAsync callback for the scrap chart into the typed event.
        ''' </summary>
        Private Sub Onfensavo_scrap_chartOperationCompleted(ByVal arg As Object)
            ' No subscribers means the chart result is dropped.
            If (Not (Me.fensavo_scrap_chartCompletedEvent) Is Nothing) Then
                ' Typed access to what InvokeAsync produced for this call.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded as received; handlers
                ' should check Error before using the chart.
                RaiseEvent fensavo_scrap_chartCompleted(Me, New fensavo_scrap_chartCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_scrap_chart_3_0", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_scrap_chart_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_from As String, ByVal machine_to As String, ByVal strDepartment_from As String, ByVal strDepartment_to As String, ByVal strzone_from As String, ByVal strzone_to As String, ByVal strcategory_from As String, ByVal strcategory_to As String, ByVal strShift_from As String, ByVal strshift_to As String, ByVal dtdate_from As Date, ByVal dtDate_to As Date, ByVal strCard_no() As String, ByVal strScrap_reason As String, ByVal tool_id_from As String, ByVal tool_id_to As String) As System.Data.DataSet
            ' This sends the same values as fensavo_scrap_chart, followed by tool_id_from and
            ' tool_id_to. Those two must stay after strScrap_reason.
            Dim results() As Object = Me.Invoke("fensavo_scrap_chart_3_0", New Object() {company_id, company_key, machine_from, machine_to, strDepartment_from, strDepartment_to, strzone_from, strzone_to, strcategory_from, strcategory_to, strShift_from, strshift_to, dtdate_from, dtDate_to, strCard_no, strScrap_reason, tool_id_from, tool_id_to})
            ' Same cast as the sixteen-argument chart; Nothing in element 0 gives Nothing here
            ' too.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_scrap_chart_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_from As String, ByVal machine_to As String, ByVal strDepartment_from As String, ByVal strDepartment_to As String, ByVal strzone_from As String, ByVal strzone_to As String, ByVal strcategory_from As String, ByVal strcategory_to As String, ByVal strShift_from As String, ByVal strshift_to As String, ByVal dtdate_from As Date, ByVal dtDate_to As Date, ByVal strCard_no() As String, ByVal strScrap_reason As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Eighteen values: the first sixteen match Beginfensavo_scrap_chart, then tool_id_from
            ' at 16 and tool_id_to at 17.
            Return Me.BeginInvoke("fensavo_scrap_chart_3_0", New Object() {company_id, company_key, machine_from, machine_to, strDepartment_from, strDepartment_to, strzone_from, strzone_to, strcategory_from, strcategory_to, strShift_from, strshift_to, dtdate_from, dtDate_to, strCard_no, strScrap_reason, tool_id_from, tool_id_to}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_scrap_chart_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Collects the result or rethrows the fault from a Beginfensavo_scrap_chart_3_0 call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns element 0 as a data set, the same as the blocking form.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_scrap_chart_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_from As String, ByVal machine_to As String, ByVal strDepartment_from As String, ByVal strDepartment_to As String, ByVal strzone_from As String, ByVal strzone_to As String, ByVal strcategory_from As String, ByVal strcategory_to As String, ByVal strShift_from As String, ByVal strshift_to As String, ByVal dtdate_from As Date, ByVal dtDate_to As Date, ByVal strCard_no() As String, ByVal strScrap_reason As String, ByVal tool_id_from As String, ByVal tool_id_to As String)
            ' Forwards all eighteen values with Nothing as state.
            Me.fensavo_scrap_chart_3_0Async(company_id, company_key, machine_from, machine_to, strDepartment_from, strDepartment_to, strzone_from, strzone_to, strcategory_from, strcategory_to, strShift_from, strshift_to, dtdate_from, dtDate_to, strCard_no, strScrap_reason, tool_id_from, tool_id_to, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_scrap_chart_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_from As String, ByVal machine_to As String, ByVal strDepartment_from As String, ByVal strDepartment_to As String, ByVal strzone_from As String, ByVal strzone_to As String, ByVal strcategory_from As String, ByVal strcategory_to As String, ByVal strShift_from As String, ByVal strshift_to As String, ByVal dtdate_from As Date, ByVal dtDate_to As Date, ByVal strCard_no() As String, ByVal strScrap_reason As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal userState As Object)
            ' Keeps a delegate field of its own, apart from fensavo_scrap_chartAsync, so the two
            ' chart variants raise separate events.
            If (Me.fensavo_scrap_chart_3_0OperationCompleted Is Nothing) Then
                Me.fensavo_scrap_chart_3_0OperationCompleted = AddressOf Me.Onfensavo_scrap_chart_3_0OperationCompleted
            End If
            ' Sends the same eighteen-value request as the blocking form; tool_id_from and
            ' tool_id_to stay after strScrap_reason here as well.
            Me.InvokeAsync("fensavo_scrap_chart_3_0", New Object() {company_id, company_key, machine_from, machine_to, strDepartment_from, strDepartment_to, strzone_from, strzone_to, strcategory_from, strcategory_to, strShift_from, strshift_to, dtdate_from, dtDate_to, strCard_no, strScrap_reason, tool_id_from, tool_id_to}, Me.fensavo_scrap_chart_3_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises fensavo_scrap_chart_3_0Completed once the eighteen-argument chart request
        ''' finishes.
        ''' </summary>
        Private Sub Onfensavo_scrap_chart_3_0OperationCompleted(ByVal arg As Object)
            ' The event fires only while at least one handler is attached.
            If (Not (Me.fensavo_scrap_chart_3_0CompletedEvent) Is Nothing) Then
                ' Casts the callback argument supplied by InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A cancelled or failed call still raises the event, with Cancelled or Error set.
                RaiseEvent fensavo_scrap_chart_3_0Completed(Me, New fensavo_scrap_chart_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_scrap_reasons", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_scrap_reasons(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only the two company values are sent, so this is the smallest request in the set.
            Dim results() As Object = Me.Invoke("fensavo_get_scrap_reasons", New Object() {company_id, company_key})
            ' The scrap reason data set, or Nothing if element 0 was Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_scrap_reasons(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Two-value request; callback and asyncState go to BeginInvoke unchanged.
            Return Me.BeginInvoke("fensavo_get_scrap_reasons", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_scrap_reasons(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any fault from the scrap reason request begun by
            ' Beginfensavo_get_scrap_reasons.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same cast as the blocking form.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_scrap_reasonsAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with Nothing as state; several such requests may run at once.
            Me.fensavo_get_scrap_reasonsAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_scrap_reasonsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Binds the scrap reasons completion handler on first use only.
            If (Me.fensavo_get_scrap_reasonsOperationCompleted Is Nothing) Then
                Me.fensavo_get_scrap_reasonsOperationCompleted = AddressOf Me.Onfensavo_get_scrap_reasonsOperationCompleted
            End If
            ' The list arrives later through fensavo_get_scrap_reasonsCompleted.
            Me.InvokeAsync("fensavo_get_scrap_reasons", New Object() {company_id, company_key}, Me.fensavo_get_scrap_reasonsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the InvokeAsync completion into the scrap reasons event.
        ''' </summary>
        Private Sub Onfensavo_get_scrap_reasonsOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when nothing subscribes.
            If (Not (Me.fensavo_get_scrap_reasonsCompletedEvent) Is Nothing) Then
                ' Typed view of the argument InvokeAsync passed in.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is forwarded, not thrown, so a failed reason lookup still reaches the
                ' handlers.
                RaiseEvent fensavo_get_scrap_reasonsCompleted(Me, New fensavo_get_scrap_reasonsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_create_card_history_record", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_card_history_record(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String) As Boolean
            ' Unlike the other operations this one returns a Boolean; it sends card_no and
            ' machine_id in that order after the company values.
            Dim results() As Object = Me.Invoke("fensavo_create_card_history_record", New Object() {company_id, company_key, card_no, machine_id})
            ' In Visual Basic, CType of Nothing to Boolean gives False, so a Nothing in element 0
            ' reads the same as a False answer from the server.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_create_card_history_record(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Four values in the same order as the blocking call; the result is collected with
            ' Endfensavo_create_card_history_record.
            Return Me.BeginInvoke("fensavo_create_card_history_record", New Object() {company_id, company_key, card_no, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_create_card_history_record(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Faults raised while the record was being created are thrown here, not reported
            ' through the Boolean.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same Boolean cast as the blocking form, with Nothing also giving False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_card_history_recordAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String)
            ' Passes Nothing as state, so creations started for several cards this way cannot be
            ' matched to their completions by UserState.
            Me.fensavo_create_card_history_recordAsync(company_id, company_key, card_no, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_card_history_recordAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String, ByVal userState As Object)
            ' Creates the completion delegate for the card history operation once and reuses it
            ' for later calls.
            If (Me.fensavo_create_card_history_recordOperationCompleted Is Nothing) Then
                Me.fensavo_create_card_history_recordOperationCompleted = AddressOf Me.Onfensavo_create_card_history_recordOperationCompleted
            End If
            ' Returns at once; the Boolean result arrives through the completion handler bound
            ' above, not through this method.
            Me.InvokeAsync("fensavo_create_card_history_record", New Object() {company_id, company_key, card_no, machine_id}, Me.fensavo_create_card_history_recordOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
