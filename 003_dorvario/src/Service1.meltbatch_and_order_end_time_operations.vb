' Client proxy calls for a SOAP web service. Each server operation is offered in up to four forms,
' and every form passes the same operation name and argument array to the SoapHttpClientProtocol
' base class. The blocking form calls Invoke and returns element 0 of the reply. Begin and End
' form a pair that must be used together. The Async overloads start the call and report back
' through a private On...Completed relay, which raises a typed Completed event. Each operation
' lazily caches one callback delegate in a class field. The SOAP action, namespaces and wrapped
' literal encoding come from the attribute on the blocking method, which the other forms locate by
' that shared name.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub fensavo_ex_select_Meltbatch_at_Start_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate is built only on the first call and kept in a field, so later calls
            ' reuse the same instance instead of allocating a new one each time.
            If (Me.fensavo_ex_select_Meltbatch_at_Start_orderOperationCompleted Is Nothing) Then
                ' AddressOf binds the private relay below; the base class later calls it with an
                ' InvokeCompletedEventArgs passed as Object.
                Me.fensavo_ex_select_Meltbatch_at_Start_orderOperationCompleted = AddressOf Me.Onfensavo_ex_select_Meltbatch_at_Start_orderOperationCompleted
            End If
            ' The operation name must match a method on this class that carries
            ' SoapDocumentMethodAttribute, because the base class finds the SOAP metadata by that
            ' name. userState reaches the Completed handler unchanged and identifies this call to
            ' CancelAsync.
            Me.InvokeAsync("fensavo_ex_select_Meltbatch_at_Start_order", New Object() {company_id, company_key}, Me.fensavo_ex_select_Meltbatch_at_Start_orderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class runs this relay when an asynchronous call ends. Under the event-based
        ''' pattern it is posted to the synchronization context captured when the call started, so
        ''' UI handlers run on the thread that made the call.
        ''' </summary>
        Private Sub Onfensavo_ex_select_Meltbatch_at_Start_orderOperationCompleted(ByVal arg As Object)
            ' This reads the hidden backing field of the event, which is Nothing while no handler
            ' is attached. In that case the reply, including any fault, is dropped without
            ' building event arguments.
            If (Not (Me.fensavo_ex_select_Meltbatch_at_Start_orderCompletedEvent) Is Nothing) Then
                ' The base class passes its completion data as Object. The cast restores the type
                ' so Results, Error, Cancelled and UserState can be read.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the raw reply array, and the typed event-args class unpacks it.
                ' Handlers should check Error and Cancelled before reading a result, since no
                ' result exists in those cases.
                RaiseEvent fensavo_ex_select_Meltbatch_at_Start_orderCompleted(Me, New fensavo_ex_select_Meltbatch_at_Start_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mes.example/ws/Service1/fensavo_set_MeltBatch", RequestNamespace:="http://mes.example/ws/Service1", ResponseNamespace:="http://mes.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_set_MeltBatch(ByVal company_id As String, ByVal company_key As String, ByVal strMeltBatchNo As String, ByVal strCardNo As String) As String
            ' Arguments must be in the same order as the method's parameters, because wrapped
            ' literal style writes them in that order as child elements of one request element. A
            ' SOAP fault surfaces as an exception thrown from Invoke.
            Dim results() As Object = Me.Invoke("fensavo_set_MeltBatch", New Object() {company_id, company_key, strMeltBatchNo, strCardNo})
            ' Element 0 of the reply array holds the operation's return value. It is returned as a
            ' String without inspection, so any status text in it is left to the caller.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_set_MeltBatch(ByVal company_id As String, ByVal company_key As String, ByVal strMeltBatchNo As String, ByVal strCardNo As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The caller must pass the returned IAsyncResult to Endfensavo_set_MeltBatch to get
            ' the result and to see any fault. A fault is not reported anywhere else.
            Return Me.BeginInvoke("fensavo_set_MeltBatch", New Object() {company_id, company_key, strMeltBatchNo, strCardNo}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_set_MeltBatch(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke blocks until the call finishes and rethrows any fault or transport error
            ' it hit. The IAsyncResult must come from Beginfensavo_set_MeltBatch, not from another
            ' operation's Begin method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' This unpacks the reply the same way as the blocking form, so both paths return the
            ' same string for the same reply.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_set_MeltBatchAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMeltBatchNo As String, ByVal strCardNo As String)
            ' This overload passes userState as Nothing. The Completed handler then cannot use
            ' UserState to tell overlapping calls apart.
            Me.fensavo_set_MeltBatchAsync(company_id, company_key, strMeltBatchNo, strCardNo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_set_MeltBatchAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMeltBatchNo As String, ByVal strCardNo As String, ByVal userState As Object)
            ' After the first call the field is never Nothing again, so the cached delegate stays
            ' fixed for the lifetime of this proxy instance.
            If (Me.fensavo_set_MeltBatchOperationCompleted Is Nothing) Then
                Me.fensavo_set_MeltBatchOperationCompleted = AddressOf Me.Onfensavo_set_MeltBatchOperationCompleted
            End If
            ' Unlike Beginfensavo_set_MeltBatch, this method returns nothing. Both the result
            ' string and any fault reach the caller only through the
            ' fensavo_set_MeltBatchCompleted event.
            Me.InvokeAsync("fensavo_set_MeltBatch", New Object() {company_id, company_key, strMeltBatchNo, strCardNo}, Me.fensavo_set_MeltBatchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This relay is reached only through the delegate cached in
        ''' fensavo_set_MeltBatchOperationCompleted, so calls made with Begin/End or the blocking
        ''' form never raise the event.
        ''' </summary>
        Private Sub Onfensavo_set_MeltBatchOperationCompleted(ByVal arg As Object)
            ' If no handler is subscribed, the server's answer to a set request is discarded, and
            ' the caller has no sign of success or failure.
            If (Not (Me.fensavo_set_MeltBatchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Example: strMeltBatchNo and strCardNo went out exactly as given. Whatever string
                ' the server replies with appears as the Result of these event arguments.
                RaiseEvent fensavo_set_MeltBatchCompleted(Me, New fensavo_set_MeltBatchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mes.example/ws/Service1/fensavo_set_production_variant", RequestNamespace:="http://mes.example/ws/Service1", ResponseNamespace:="http://mes.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_set_production_variant(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strVariant As String) As String
            ' Nothing here checks strMachine_id or strVariant, so empty or malformed values go to
            ' the server as given, and any rejection comes back in the reply or as a fault.
            Dim results() As Object = Me.Invoke("fensavo_set_production_variant", New Object() {company_id, company_key, strMachine_id, strVariant})
            ' The returned string is the server's answer to setting the variant. This proxy does
            ' not parse it or act on it.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_set_production_variant(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strVariant As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This returns at once. The callback may run on another thread when the reply arrives,
            ' and it must still call Endfensavo_set_production_variant to read the result or see
            ' the fault.
            Return Me.BeginInvoke("fensavo_set_production_variant", New Object() {company_id, company_key, strMachine_id, strVariant}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_set_production_variant(ByVal asyncResult As System.IAsyncResult) As String
            ' If the call failed, EndInvoke throws here rather than at BeginInvoke, so error
            ' handling belongs around this call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_set_production_variantAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strVariant As String)
            ' This forwards to the full overload with no userState, so every call started this way
            ' looks the same to the handler.
            Me.fensavo_set_production_variantAsync(company_id, company_key, strMachine_id, strVariant, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_set_production_variantAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strVariant As String, ByVal userState As Object)
            ' This caches the relay delegate once, exactly as the other operations do, with its
            ' own field.
            If (Me.fensavo_set_production_variantOperationCompleted Is Nothing) Then
                Me.fensavo_set_production_variantOperationCompleted = AddressOf Me.Onfensavo_set_production_variantOperationCompleted
            End If
            ' The argument list and order must stay identical to fensavo_set_production_variant.
            ' Otherwise the SOAP metadata found by name would describe a different shape than the
            ' values sent.
            Me.InvokeAsync("fensavo_set_production_variant", New Object() {company_id, company_key, strMachine_id, strVariant}, Me.fensavo_set_production_variantOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This turns the base class's untyped completion callback into the typed
        ''' fensavo_set_production_variantCompleted event.
        ''' </summary>
        Private Sub Onfensavo_set_production_variantOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the event arguments are never created and the reply is lost.
            If (Not (Me.fensavo_set_production_variantCompletedEvent) Is Nothing) Then
                ' The cast is needed because the callback signature takes Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is true when the call was stopped through CancelAsync with the
                ' matching userState. In that case no result should be read.
                RaiseEvent fensavo_set_production_variantCompleted(Me, New fensavo_set_production_variantCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mes.example/ws/Service1/fensavo_eTouch_Create_work_order_consumption_too" &  _
            "l_data_3_0", RequestNamespace:="http://mes.example/ws/Service1", ResponseNamespace:="http://mes.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_eTouch_Create_work_order_consumption_tool_data_3_0(ByVal company_id As String, ByVal company_key As String, ByVal CardNo As String, ByVal shift As Integer, ByVal ctc As Integer) As String
            ' The Integers shift and ctc are boxed into the Object array after CardNo. For
            ' example, shift 2 and ctc 1 are written as the fourth and fifth request elements with
            ' the text 2 and 1.
            Dim results() As Object = Me.Invoke("fensavo_eTouch_Create_work_order_consumption_tool_data_3_0", New Object() {company_id, company_key, CardNo, shift, ctc})
            ' The server's reply to creating the data is returned as a plain string. No typed
            ' result exists, so callers must interpret its content themselves.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_eTouch_Create_work_order_consumption_tool_data_3_0(ByVal company_id As String, ByVal company_key As String, ByVal CardNo As String, ByVal shift As Integer, ByVal ctc As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This uses the same name and argument order as the blocking method, so the request on
            ' the wire is identical. Only the way the result is collected differs.
            Return Me.BeginInvoke("fensavo_eTouch_Create_work_order_consumption_tool_data_3_0", New Object() {company_id, company_key, CardNo, shift, ctc}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_eTouch_Create_work_order_consumption_tool_data_3_0(ByVal asyncResult As System.IAsyncResult) As String
            ' The matching End call for the Begin method above. Passing an IAsyncResult from
            ' another proxy instance or operation is not valid.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 is cast to String, the same as in the blocking form.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_eTouch_Create_work_order_consumption_tool_data_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal CardNo As String, ByVal shift As Integer, ByVal ctc As Integer)
            ' This overload supplies Nothing as userState and otherwise changes no argument.
            Me.fensavo_eTouch_Create_work_order_consumption_tool_data_3_0Async(company_id, company_key, CardNo, shift, ctc, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_eTouch_Create_work_order_consumption_tool_data_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal CardNo As String, ByVal shift As Integer, ByVal ctc As Integer, ByVal userState As Object)
            ' The delegate field is specific to this operation, so its completions never go to
            ' another operation's relay.
            If (Me.fensavo_eTouch_Create_work_order_consumption_tool_data_3_0OperationCompleted Is Nothing) Then
                Me.fensavo_eTouch_Create_work_order_consumption_tool_data_3_0OperationCompleted = AddressOf Me.Onfensavo_eTouch_Create_work_order_consumption_tool_data_3_0OperationCompleted
            End If
            ' The integers travel boxed in the array as in the blocking form. The reply arrives
            ' later through the relay below rather than as a return value.
            Me.InvokeAsync("fensavo_eTouch_Create_work_order_consumption_tool_data_3_0", New Object() {company_id, company_key, CardNo, shift, ctc}, Me.fensavo_eTouch_Create_work_order_consumption_tool_data_3_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class calls this relay when the create operation finishes, succeeds, faults or
        ''' is cancelled.
        ''' </summary>
        Private Sub Onfensavo_eTouch_Create_work_order_consumption_tool_data_3_0OperationCompleted(ByVal arg As Object)
            ' This skips all work when nobody listens for the Completed event.
            If (Not (Me.fensavo_eTouch_Create_work_order_consumption_tool_data_3_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed arguments in
                ' that order, and the proxy itself is passed as sender.
                RaiseEvent fensavo_eTouch_Create_work_order_consumption_tool_data_3_0Completed(Me, New fensavo_eTouch_Create_work_order_consumption_tool_data_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mes.example/ws/Service1/fensavo_eTouch_Create_work_order_consumption_too" &  _
            "l_data_3_0_S", RequestNamespace:="http://mes.example/ws/Service1", ResponseNamespace:="http://mes.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_eTouch_Create_work_order_consumption_tool_data_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal CardNo As String, ByVal shift As Integer, ByVal ctc As Integer) As String
            ' The _S operation takes the same five arguments in the same order as the operation
            ' above, so only the name string decides which server method runs. When editing either
            ' block, every name string in it must be changed together.
            Dim results() As Object = Me.Invoke("fensavo_eTouch_Create_work_order_consumption_tool_data_3_0_S", New Object() {company_id, company_key, CardNo, shift, ctc})
            ' The reply is returned as a String exactly as received, with no trimming or checking.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_eTouch_Create_work_order_consumption_tool_data_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal CardNo As String, ByVal shift As Integer, ByVal ctc As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Apart from the operation name, this is the same request as the non-_S Begin method.
            Return Me.BeginInvoke("fensavo_eTouch_Create_work_order_consumption_tool_data_3_0_S", New Object() {company_id, company_key, CardNo, shift, ctc}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_eTouch_Create_work_order_consumption_tool_data_3_0_S(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke rethrows here any error from the _S call started by the Begin method
            ' above.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same cast of element 0 as in the blocking form.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_eTouch_Create_work_order_consumption_tool_data_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal CardNo As String, ByVal shift As Integer, ByVal ctc As Integer)
            ' This forwards with userState Nothing to the full overload below.
            Me.fensavo_eTouch_Create_work_order_consumption_tool_data_3_0_SAsync(company_id, company_key, CardNo, shift, ctc, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_eTouch_Create_work_order_consumption_tool_data_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal CardNo As String, ByVal shift As Integer, ByVal ctc As Integer, ByVal userState As Object)
            ' The field is filled on first use and reused afterwards.
            If (Me.fensavo_eTouch_Create_work_order_consumption_tool_data_3_0_SOperationCompleted Is Nothing) Then
                Me.fensavo_eTouch_Create_work_order_consumption_tool_data_3_0_SOperationCompleted = AddressOf Me.Onfensavo_eTouch_Create_work_order_consumption_tool_data_3_0_SOperationCompleted
            End If
            ' The name string here must match the _S blocking method exactly; a one-character
            ' difference would send the request to the other operation's metadata.
            Me.InvokeAsync("fensavo_eTouch_Create_work_order_consumption_tool_data_3_0_S", New Object() {company_id, company_key, CardNo, shift, ctc}, Me.fensavo_eTouch_Create_work_order_consumption_tool_data_3_0_SOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This relay serves only the _S operation, so its handler never receives replies from the
        ''' non-_S variant.
        ''' </summary>
        Private Sub Onfensavo_eTouch_Create_work_order_consumption_tool_data_3_0_SOperationCompleted(ByVal arg As Object)
            ' No subscriber means the reply is discarded without raising an event.
            If (Not (Me.fensavo_eTouch_Create_work_order_consumption_tool_data_3_0_SCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event arguments wrap the raw results for handlers of the _S Completed
                ' event.
                RaiseEvent fensavo_eTouch_Create_work_order_consumption_tool_data_3_0_SCompleted(Me, New fensavo_eTouch_Create_work_order_consumption_tool_data_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mes.example/ws/Service1/update_local_sys_Monitor_order_sensitive_changes", RequestNamespace:="http://mes.example/ws/Service1", ResponseNamespace:="http://mes.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function update_local_sys_Monitor_order_sensitive_changes(ByVal dsLandenex As System.Data.DataSet, ByVal company_id As String) As String
            ' The DataSet is written into the message as XML with its schema and a diffgram, so
            ' row states such as Added or Modified go with the data. Calling AcceptChanges before
            ' sending therefore changes what the server sees. company_id follows, and this call
            ' sends no company_key.
            Dim results() As Object = Me.Invoke("update_local_sys_Monitor_order_sensitive_changes", New Object() {dsLandenex, company_id})
            ' The reply is a string, separate from the DataSet. The DataSet passed in is not
            ' replaced or updated by this call.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginupdate_local_sys_Monitor_order_sensitive_changes(ByVal dsLandenex As System.Data.DataSet, ByVal company_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This uses the same two-element argument array as the blocking form. The DataSet
            ' should not be changed until the call ends, since serialization may read it after
            ' Begin returns.
            Return Me.BeginInvoke("update_local_sys_Monitor_order_sensitive_changes", New Object() {dsLandenex, company_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endupdate_local_sys_Monitor_order_sensitive_changes(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke returns the reply array or rethrows the call's error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 is the string reply.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub update_local_sys_Monitor_order_sensitive_changesAsync(ByVal dsLandenex As System.Data.DataSet, ByVal company_id As String)
            ' This overload passes no userState.
            Me.update_local_sys_Monitor_order_sensitive_changesAsync(dsLandenex, company_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub update_local_sys_Monitor_order_sensitive_changesAsync(ByVal dsLandenex As System.Data.DataSet, ByVal company_id As String, ByVal userState As Object)
            ' This lazily creates the relay delegate for the update operation.
            If (Me.update_local_sys_Monitor_order_sensitive_changesOperationCompleted Is Nothing) Then
                Me.update_local_sys_Monitor_order_sensitive_changesOperationCompleted = AddressOf Me.Onupdate_local_sys_Monitor_order_sensitive_changesOperationCompleted
            End If
            ' The DataSet reference is placed in the array as given, and its content is serialized
            ' when the request is written.
            Me.InvokeAsync("update_local_sys_Monitor_order_sensitive_changes", New Object() {dsLandenex, company_id}, Me.update_local_sys_Monitor_order_sensitive_changesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This relay runs when the asynchronous update finishes.
        ''' </summary>
        Private Sub Onupdate_local_sys_Monitor_order_sensitive_changesOperationCompleted(ByVal arg As Object)
            ' Nothing is raised if no handler is subscribed.
            If (Not (Me.update_local_sys_Monitor_order_sensitive_changesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The sender is this proxy instance, so one handler can tell apart several proxies
                ' that share it.
                RaiseEvent update_local_sys_Monitor_order_sensitive_changesCompleted(Me, New update_local_sys_Monitor_order_sensitive_changesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mes.example/ws/Service1/clear_Planning_at_Machine_Monitor", RequestNamespace:="http://mes.example/ws/Service1", ResponseNamespace:="http://mes.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function clear_Planning_at_Machine_Monitor(ByVal strMachineName As String) As String
            ' Only the machine name is sent, with no company_id or company_key, unlike most
            ' operations in this class.
            Dim results() As Object = Me.Invoke("clear_Planning_at_Machine_Monitor", New Object() {strMachineName})
            ' The returned string is the server's only report on the clear request.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginclear_Planning_at_Machine_Monitor(ByVal strMachineName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This sends the same single-element array as the blocking form.
            Return Me.BeginInvoke("clear_Planning_at_Machine_Monitor", New Object() {strMachineName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endclear_Planning_at_Machine_Monitor(ByVal asyncResult As System.IAsyncResult) As String
            ' The End method paired with Beginclear_Planning_at_Machine_Monitor.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub clear_Planning_at_Machine_MonitorAsync(ByVal strMachineName As String)
            ' This forwards with userState Nothing.
            Me.clear_Planning_at_Machine_MonitorAsync(strMachineName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub clear_Planning_at_Machine_MonitorAsync(ByVal strMachineName As String, ByVal userState As Object)
            ' This caches the clear operation's relay delegate on first use.
            If (Me.clear_Planning_at_Machine_MonitorOperationCompleted Is Nothing) Then
                Me.clear_Planning_at_Machine_MonitorOperationCompleted = AddressOf Me.Onclear_Planning_at_Machine_MonitorOperationCompleted
            End If
            ' The completion result arrives through clear_Planning_at_Machine_MonitorCompleted.
            Me.InvokeAsync("clear_Planning_at_Machine_Monitor", New Object() {strMachineName}, Me.clear_Planning_at_Machine_MonitorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This relay raises the typed completion event for the clear operation.
        ''' </summary>
        Private Sub Onclear_Planning_at_Machine_MonitorOperationCompleted(ByVal arg As Object)
            ' The reply is dropped when no handler is attached.
            If (Not (Me.clear_Planning_at_Machine_MonitorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent clear_Planning_at_Machine_MonitorCompleted(Me, New clear_Planning_at_Machine_MonitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mes.example/ws/Service1/fensavo_get_Cycle_Time_Running_Order", RequestNamespace:="http://mes.example/ws/Service1", ResponseNamespace:="http://mes.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_Cycle_Time_Running_Order(ByVal strMachineId As String, ByVal company_id As String, ByVal company_key As String) As Double
            ' The argument order differs from most operations here: strMachineId comes first,
            ' before company_id and company_key. Swapping them would send the machine id in the
            ' company_id element.
            Dim results() As Object = Me.Invoke("fensavo_get_Cycle_Time_Running_Order", New Object() {strMachineId, company_id, company_key})
            ' The reply is unpacked as Double rather than String, so the cycle time arrives as a
            ' number chosen by the server. Its unit is not set by this code.
            Return CType(results(0),Double)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_Cycle_Time_Running_Order(ByVal strMachineId As String, ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This uses the same argument order as the blocking form, with the machine id first.
            Return Me.BeginInvoke("fensavo_get_Cycle_Time_Running_Order", New Object() {strMachineId, company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_Cycle_Time_Running_Order(ByVal asyncResult As System.IAsyncResult) As Double
            ' This rethrows the call's error, if any, before the cast is reached.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' This performs the same Double conversion as the blocking form.
            Return CType(results(0),Double)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_Cycle_Time_Running_OrderAsync(ByVal strMachineId As String, ByVal company_id As String, ByVal company_key As String)
            ' This forwards with no userState.
            Me.fensavo_get_Cycle_Time_Running_OrderAsync(strMachineId, company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_Cycle_Time_Running_OrderAsync(ByVal strMachineId As String, ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' This caches the delegate for the cycle time operation.
            If (Me.fensavo_get_Cycle_Time_Running_OrderOperationCompleted Is Nothing) Then
                Me.fensavo_get_Cycle_Time_Running_OrderOperationCompleted = AddressOf Me.Onfensavo_get_Cycle_Time_Running_OrderOperationCompleted
            End If
            ' The Double result is read from the event arguments in the Completed handler, not
            ' from this call.
            Me.InvokeAsync("fensavo_get_Cycle_Time_Running_Order", New Object() {strMachineId, company_id, company_key}, Me.fensavo_get_Cycle_Time_Running_OrderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This relay runs when the asynchronous cycle time request ends.
        ''' </summary>
        Private Sub Onfensavo_get_Cycle_Time_Running_OrderOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event.
            If (Not (Me.fensavo_get_Cycle_Time_Running_OrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event arguments expose the Double from Results.
                RaiseEvent fensavo_get_Cycle_Time_Running_OrderCompleted(Me, New fensavo_get_Cycle_Time_Running_OrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mes.example/ws/Service1/fensavo_get_EndTime", RequestNamespace:="http://mes.example/ws/Service1", ResponseNamespace:="http://mes.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_EndTime(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal dtStartTime As Date, ByVal dblMinutes As Double) As Date
            ' dtStartTime is sent through XML serialization, where its Kind decides whether a
            ' time-zone offset is written. A Local value and an Unspecified value with the same
            ' clock time can therefore reach the server differently. Example: a start of 08:00
            ' with dblMinutes 90 is sent as those two values, and the end time comes only from the
            ' server's reply, not from any local addition.
            Dim results() As Object = Me.Invoke("fensavo_get_EndTime", New Object() {company_id, company_key, machine_id, dtStartTime, dblMinutes})
            ' The reply is converted to Date. Callers should check its Kind before comparing it
            ' with local times.
            Return CType(results(0),Date)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_EndTime(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal dtStartTime As Date, ByVal dblMinutes As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This sends the same five arguments in the same order as the blocking form.
            Return Me.BeginInvoke("fensavo_get_EndTime", New Object() {company_id, company_key, machine_id, dtStartTime, dblMinutes}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_EndTime(ByVal asyncResult As System.IAsyncResult) As Date
            ' This throws here if the end-time request failed.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' This performs the same Date conversion as the blocking form.
            Return CType(results(0),Date)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_EndTimeAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal dtStartTime As Date, ByVal dblMinutes As Double)
            ' This passes userState Nothing to the full overload.
            Me.fensavo_get_EndTimeAsync(company_id, company_key, machine_id, dtStartTime, dblMinutes, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_EndTimeAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal dtStartTime As Date, ByVal dblMinutes As Double, ByVal userState As Object)
            ' This caches the end-time relay delegate on first use.
            If (Me.fensavo_get_EndTimeOperationCompleted Is Nothing) Then
                Me.fensavo_get_EndTimeOperationCompleted = AddressOf Me.Onfensavo_get_EndTimeOperationCompleted
            End If
            ' The computed end time is delivered only through fensavo_get_EndTimeCompleted.
            Me.InvokeAsync("fensavo_get_EndTime", New Object() {company_id, company_key, machine_id, dtStartTime, dblMinutes}, Me.fensavo_get_EndTimeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This relay is called by the base class once the end-time call completes.
        ''' </summary>
        Private Sub Onfensavo_get_EndTimeOperationCompleted(ByVal arg As Object)
            ' Without a handler, the computed end time is discarded.
            If (Not (Me.fensavo_get_EndTimeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event arguments give handlers the Date result from Results.
                RaiseEvent fensavo_get_EndTimeCompleted(Me, New fensavo_get_EndTimeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mes.example/ws/Service1/fensavo_get_order_end_time", RequestNamespace:="http://mes.example/ws/Service1", ResponseNamespace:="http://mes.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_order_end_time(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As Date
            ' Only the machine is given; the server decides which order is meant. The result is
            ' converted to Date in the same way as fensavo_get_EndTime.
            Dim results() As Object = Me.Invoke("fensavo_get_order_end_time", New Object() {company_id, company_key, machine_id})
            ' Unlike fensavo_get_EndTime, no start time or duration is sent, so the returned Date
            ' depends entirely on the server's current state.
            Return CType(results(0),Date)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_order_end_time(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This sends only the three identifying arguments, in the same order as the blocking
            ' form.
            Return Me.BeginInvoke("fensavo_get_order_end_time", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_order_end_time(ByVal asyncResult As System.IAsyncResult) As Date
            ' EndInvoke must receive the IAsyncResult from Beginfensavo_get_order_end_time.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' This performs the same Date conversion as the blocking form.
            Return CType(results(0),Date)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_order_end_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' This forwards with userState Nothing.
            Me.fensavo_get_order_end_timeAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_order_end_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' This caches the order end-time relay delegate.
            If (Me.fensavo_get_order_end_timeOperationCompleted Is Nothing) Then
                Me.fensavo_get_order_end_timeOperationCompleted = AddressOf Me.Onfensavo_get_order_end_timeOperationCompleted
            End If
            ' The result reaches the caller only through fensavo_get_order_end_timeCompleted.
            Me.InvokeAsync("fensavo_get_order_end_time", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_order_end_timeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This relay maps the untyped completion to the typed order end-time event.
        ''' </summary>
        Private Sub Onfensavo_get_order_end_timeOperationCompleted(ByVal arg As Object)
            ' The reply is discarded when nobody is subscribed.
            If (Not (Me.fensavo_get_order_end_timeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers read the Date from these arguments after checking Error.
                RaiseEvent fensavo_get_order_end_timeCompleted(Me, New fensavo_get_order_end_timeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mes.example/ws/Service1/attention_Overview1_Data", RequestNamespace:="http://mes.example/ws/Service1", ResponseNamespace:="http://mes.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function attention_Overview1_Data(ByVal company_id As String, ByVal company_key As String, ByVal type_id As String, ByVal type_value As String) As System.Data.DataSet
            ' type_id and type_value are sent as a pair of strings, and the server alone decides
            ' which rows the returned DataSet holds.
            Dim results() As Object = Me.Invoke("attention_Overview1_Data", New Object() {company_id, company_key, type_id, type_value})
            ' The DataSet is rebuilt from the schema and data in the reply, so its tables and
            ' columns are whatever the server describes. Code that reads it by table or column
            ' name depends on that layout.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginattention_Overview1_Data(ByVal company_id As String, ByVal company_key As String, ByVal type_id As String, ByVal type_value As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This uses the same four-argument array as the blocking form.
            Return Me.BeginInvoke("attention_Overview1_Data", New Object() {company_id, company_key, type_id, type_value}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endattention_Overview1_Data(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' This rethrows any error from the overview request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The cast yields the DataSet deserialized from the reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub attention_Overview1_DataAsync(ByVal company_id As String, ByVal company_key As String, ByVal type_id As String, ByVal type_value As String)
            ' This forwards with userState Nothing to the full overload.
            Me.attention_Overview1_DataAsync(company_id, company_key, type_id, type_value, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub attention_Overview1_DataAsync(ByVal company_id As String, ByVal company_key As String, ByVal type_id As String, ByVal type_value As String, ByVal userState As Object)
            ' This caches the delegate for the overview operation on first use.
            If (Me.attention_Overview1_DataOperationCompleted Is Nothing) Then
                Me.attention_Overview1_DataOperationCompleted = AddressOf Me.Onattention_Overview1_DataOperationCompleted
            End If
            ' The DataSet result is handed back through
            ' Onattention_Overview1_DataOperationCompleted by way of the cached delegate, not as a
            ' return value.
            Me.InvokeAsync("attention_Overview1_Data", New Object() {company_id, company_key, type_id, type_value}, Me.attention_Overview1_DataOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
