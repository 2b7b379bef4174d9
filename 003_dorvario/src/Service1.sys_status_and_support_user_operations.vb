Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub fensavo_server_admin_update_attention_symbol_type_LandenexAsync(ByVal company_id As String, ByVal company_key As String, ByVal attention_symbol_types As System.Data.DataSet, ByVal userState As Object)
            ' The completion delegate is built on first use and cached in a field. Every later
            ' event-based call of this operation on the same proxy object reuses that one instance
            ' rather than creating a new one.
            If (Me.fensavo_server_admin_update_attention_symbol_type_LandenexOperationCompleted Is Nothing) Then
                Me.fensavo_server_admin_update_attention_symbol_type_LandenexOperationCompleted = AddressOf Me.Onfensavo_server_admin_update_attention_symbol_type_LandenexOperationCompleted
            End If
            ' Returns at once, while the request runs in the background and the cached delegate is
            ' called when it ends. Faults and cancellations do not throw here; they arrive later
            ' as the Error and Cancelled values of the completion arguments. userState is handed
            ' back untouched, so a handler can tell overlapping calls apart.
            Me.InvokeAsync("fensavo_server_admin_update_attention_symbol_type_Landenex", New Object() {company_id, company_key, attention_symbol_types}, Me.fensavo_server_admin_update_attention_symbol_type_LandenexOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class calls this once per finished event-based call of this operation. It posts
        ''' the call through the synchronization context captured when InvokeAsync started, so in a
        ''' UI application the handler runs on the thread that made the call.
        ''' </summary>
        Private Sub Onfensavo_server_admin_update_attention_symbol_type_LandenexOperationCompleted(ByVal arg As Object)
            ' The test reads the event's hidden backing field, which is Nothing while no handler
            ' is attached. In that case nothing is raised, and the finished call's result or error
            ' is dropped without notice.
            If (Not (Me.fensavo_server_admin_update_attention_symbol_type_LandenexCompletedEvent) Is Nothing) Then
                ' The object that InvokeAsync passes to its callback is the
                ' InvokeCompletedEventArgs it built for this call, so a direct cast is used with
                ' no type test.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass unchanged into the
                ' operation-specific argument type. Handlers should look at Error and Cancelled
                ' before they rely on any result.
                RaiseEvent fensavo_server_admin_update_attention_symbol_type_LandenexCompleted(Me, New fensavo_server_admin_update_attention_symbol_type_LandenexCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_server_admin_send_dataset_test", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_server_admin_send_dataset_test(ByVal company_id As String, ByVal company_key As String, ByVal attention_slide_types As System.Data.DataSet) As String
            ' Blocks the calling thread until the reply arrives or the request fails. Invoke finds
            ' the operation by this name among this class's methods, so the string must equal the
            ' name of the method that carries the SoapDocumentMethod attribute. The three values
            ' become the wrapped request elements in this order, and a SOAP fault from the server
            ' is thrown here as a SoapException.
            Dim results() As Object = Me.Invoke("fensavo_server_admin_send_dataset_test", New Object() {company_id, company_key, attention_slide_types})
            ' Invoke returns the reply's return value at index 0, followed by any out values. This
            ' operation has no out values, so only index 0 is read.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_server_admin_send_dataset_test(ByVal company_id As String, ByVal company_key As String, ByVal attention_slide_types As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This method does no marshaling of its own. The callback runs on whatever thread
            ' finishes the request, and the returned IAsyncResult has to be passed to
            ' Endfensavo_server_admin_send_dataset_test to get the string or the error.
            Return Me.BeginInvoke("fensavo_server_admin_send_dataset_test", New Object() {company_id, company_key, attention_slide_types}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_server_admin_send_dataset_test(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke waits if the request has not finished yet. Calling it straight after the
            ' Begin method therefore makes the call blocking in practice.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 holds the String the server returned, just as in the blocking form.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_server_admin_send_dataset_testAsync(ByVal company_id As String, ByVal company_key As String, ByVal attention_slide_types As System.Data.DataSet)
            ' Forwards with Nothing as userState. Completed handlers then see Nothing as UserState
            ' and cannot use it to tell apart several calls made through this overload.
            Me.fensavo_server_admin_send_dataset_testAsync(company_id, company_key, attention_slide_types, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_server_admin_send_dataset_testAsync(ByVal company_id As String, ByVal company_key As String, ByVal attention_slide_types As System.Data.DataSet, ByVal userState As Object)
            ' The cached delegate field is per proxy instance, so each new Service1 object builds
            ' its own delegate on its first event-based call.
            If (Me.fensavo_server_admin_send_dataset_testOperationCompleted Is Nothing) Then
                Me.fensavo_server_admin_send_dataset_testOperationCompleted = AddressOf Me.Onfensavo_server_admin_send_dataset_testOperationCompleted
            End If
            ' The whole DataSet, schema included, is serialized into the request body, so a large
            ' set makes a large request. The name string and argument order must match
            ' fensavo_server_admin_send_dataset_test, as for the other event-based calls.
            Me.InvokeAsync("fensavo_server_admin_send_dataset_test", New Object() {company_id, company_key, attention_slide_types}, Me.fensavo_server_admin_send_dataset_testOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the base class's generic completion data into
        ''' fensavo_server_admin_send_dataset_testCompleted. The server's string reaches handlers
        ''' only through the event argument, because this Sub returns nothing.
        ''' </summary>
        Private Sub Onfensavo_server_admin_send_dataset_testOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_server_admin_send_dataset_testCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_server_admin_send_dataset_testCompleted(Me, New fensavo_server_admin_send_dataset_testCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_work_order_materials_3_0", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_work_order_materials_3_0(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As System.Data.DataSet
            ' No checking happens on the client: company_id, company_key and card_no go out
            ' exactly as given, including empty strings. Any rejection comes back from the server
            ' as a fault that Invoke throws.
            Dim results() As Object = Me.Invoke("fensavo_get_work_order_materials_3_0", New Object() {company_id, company_key, card_no})
            ' The DataSet is rebuilt on the client from the schema and data carried in the reply.
            ' Edits made to it afterwards stay in this local copy.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_work_order_materials_3_0(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' callback runs when the request ends, possibly on a worker thread. asyncState comes
            ' back to it through IAsyncResult.AsyncState, and it is not sent to the server.
            Return Me.BeginInvoke("fensavo_get_work_order_materials_3_0", New Object() {company_id, company_key, card_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_work_order_materials_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' A fault or timeout from the request started by
            ' Beginfensavo_get_work_order_materials_3_0 surfaces here as an exception.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A failed request never reaches this cast, because EndInvoke throws first. Only a
            ' completed reply yields element 0 as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_work_order_materials_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
            ' This overload only fills in Nothing for userState and forwards to the four-argument
            ' form, which does the real work.
            Me.fensavo_get_work_order_materials_3_0Async(company_id, company_key, card_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_work_order_materials_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
            ' This field belongs only to the 3_0 materials call. The other material variants each
            ' keep their own delegate field, so their completions are routed separately.
            If (Me.fensavo_get_work_order_materials_3_0OperationCompleted Is Nothing) Then
                Me.fensavo_get_work_order_materials_3_0OperationCompleted = AddressOf Me.Onfensavo_get_work_order_materials_3_0OperationCompleted
            End If
            ' company_id and company_key go with every request in this file except
            ' fensavo_get_support_user. card_no is the value that picks the work order.
            Me.InvokeAsync("fensavo_get_work_order_materials_3_0", New Object() {company_id, company_key, card_no}, Me.fensavo_get_work_order_materials_3_0OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_work_order_materials_3_0OperationCompleted(ByVal arg As Object)
            ' Without an attached handler, the DataSet from a finished 3_0 call is discarded here.
            If (Not (Me.fensavo_get_work_order_materials_3_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_work_order_materials_3_0Completed(Me, New fensavo_get_work_order_materials_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_work_order_materials_2_5", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_work_order_materials_2_5(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As System.Data.DataSet
            ' The request has the same shape as fensavo_get_work_order_materials_3_0, but the
            ' attribute names a different SOAP action, so the two calls reach different server
            ' methods.
            Dim results() As Object = Me.Invoke("fensavo_get_work_order_materials_2_5", New Object() {company_id, company_key, card_no})
            ' Element 0 is cast to a DataSet exactly as in the 3_0 call. Callers can switch
            ' between the two variants without changing how they read the result type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_work_order_materials_2_5(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Pairs only with Endfensavo_get_work_order_materials_2_5. EndInvoke works from the
            ' IAsyncResult this call produced, so mixing Begin and End of different operations
            ' breaks the cast of element 0.
            Return Me.BeginInvoke("fensavo_get_work_order_materials_2_5", New Object() {company_id, company_key, card_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_work_order_materials_2_5(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for and rethrows the outcome of the 2_5 request started by the matching Begin
            ' call, then takes element 0 of its reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_work_order_materials_2_5Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
            ' Forwards with a Nothing userState, so handlers get Nothing back in UserState.
            Me.fensavo_get_work_order_materials_2_5Async(company_id, company_key, card_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_work_order_materials_2_5Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
            If (Me.fensavo_get_work_order_materials_2_5OperationCompleted Is Nothing) Then
                Me.fensavo_get_work_order_materials_2_5OperationCompleted = AddressOf Me.Onfensavo_get_work_order_materials_2_5OperationCompleted
            End If
            ' Calls started here raise fensavo_get_work_order_materials_2_5Completed. They never
            ' raise the 3_0 event, because each operation keeps its own delegate and event.
            Me.InvokeAsync("fensavo_get_work_order_materials_2_5", New Object() {company_id, company_key, card_no}, Me.fensavo_get_work_order_materials_2_5OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_work_order_materials_2_5OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_work_order_materials_2_5CompletedEvent) Is Nothing) Then
                ' The cast follows the same rule as in every other completion handler of this
                ' file: InvokeAsync delivers its own InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_work_order_materials_2_5Completed(Me, New fensavo_get_work_order_materials_2_5CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_work_order_materials_3_0_N_2", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_work_order_materials_3_0_N_2(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String) As System.Data.DataSet
            ' machine_id is a fourth value after card_no, and Invoke fills parameters by array
            ' position. For example, a call with company A, key K, card C and machine M sends four
            ' elements in the order A, K, C, M. Swapping card_no and machine_id in the array would
            ' send each value as the other parameter, with no client error, since both are
            ' strings.
            Dim results() As Object = Me.Invoke("fensavo_get_work_order_materials_3_0_N_2", New Object() {company_id, company_key, card_no, machine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_work_order_materials_3_0_N_2(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array still has four entries. callback and asyncState are not part of the
            ' request; BeginInvoke uses them itself.
            Return Me.BeginInvoke("fensavo_get_work_order_materials_3_0_N_2", New Object() {company_id, company_key, card_no, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_work_order_materials_3_0_N_2(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Element 0 is the DataSet from the N_2 server method; EndInvoke rethrows any fault
            ' from that request before this line runs.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_work_order_materials_3_0_N_2Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String)
            ' Passing Nothing as userState means every call through this overload reports
            ' UserState as Nothing to the completed handler.
            Me.fensavo_get_work_order_materials_3_0_N_2Async(company_id, company_key, card_no, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_work_order_materials_3_0_N_2Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_work_order_materials_3_0_N_2OperationCompleted Is Nothing) Then
                Me.fensavo_get_work_order_materials_3_0_N_2OperationCompleted = AddressOf Me.Onfensavo_get_work_order_materials_3_0_N_2OperationCompleted
            End If
            ' Starts the four-value request in the background. It goes to the proxy's Url as that
            ' property stands when the call is made.
            Me.InvokeAsync("fensavo_get_work_order_materials_3_0_N_2", New Object() {company_id, company_key, card_no, machine_id}, Me.fensavo_get_work_order_materials_3_0_N_2OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_work_order_materials_3_0_N_2OperationCompleted(ByVal arg As Object)
            ' Only handlers attached to the N_2 event are considered here. The plain 3_0 event
            ' does not fire for this operation.
            If (Not (Me.fensavo_get_work_order_materials_3_0_N_2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_work_order_materials_3_0_N_2Completed(Me, New fensavo_get_work_order_materials_3_0_N_2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_work_order_materials_direct_erp", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_work_order_materials_direct_erp(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As System.Data.DataSet
            ' Takes the same three inputs as the 3_0 and 2_5 material calls but has its own SOAP
            ' action, so it reaches a separate server method. On the client side only the name
            ' string differs.
            Dim results() As Object = Me.Invoke("fensavo_get_work_order_materials_direct_erp", New Object() {company_id, company_key, card_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_work_order_materials_direct_erp(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The name string here must match the blocking method's name, or BeginInvoke cannot
            ' find the operation's SOAP settings.
            Return Me.BeginInvoke("fensavo_get_work_order_materials_direct_erp", New Object() {company_id, company_key, card_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_work_order_materials_direct_erp(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any fault from the request started by
            ' Beginfensavo_get_work_order_materials_direct_erp, then returns element 0 as a
            ' DataSet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_work_order_materials_direct_erpAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
            ' Forwards with a Nothing userState to the overload below.
            Me.fensavo_get_work_order_materials_direct_erpAsync(company_id, company_key, card_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_work_order_materials_direct_erpAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
            If (Me.fensavo_get_work_order_materials_direct_erpOperationCompleted Is Nothing) Then
                Me.fensavo_get_work_order_materials_direct_erpOperationCompleted = AddressOf Me.Onfensavo_get_work_order_materials_direct_erpOperationCompleted
            End If
            ' Completion is routed through
            ' fensavo_get_work_order_materials_direct_erpOperationCompleted, so only the
            ' direct_erp Completed event fires for calls started here.
            Me.InvokeAsync("fensavo_get_work_order_materials_direct_erp", New Object() {company_id, company_key, card_no}, Me.fensavo_get_work_order_materials_direct_erpOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_work_order_materials_direct_erpOperationCompleted(ByVal arg As Object)
            ' Completion data is read only when at least one handler is attached; otherwise this
            ' call's result goes nowhere.
            If (Not (Me.fensavo_get_work_order_materials_direct_erpCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_work_order_materials_direct_erpCompleted(Me, New fensavo_get_work_order_materials_direct_erpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_sys_status", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_sys_status(ByVal company_id As String, ByVal company_key As String, ByVal functions As String) As System.Data.DataSet
            ' functions is one plain string. The client adds no format or checking to it, so
            ' whatever it holds is read only by the server.
            Dim results() As Object = Me.Invoke("fensavo_get_sys_status", New Object() {company_id, company_key, functions})
            ' The status DataSet comes back as element 0 of the reply, rebuilt locally from the
            ' reply's schema and data.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_sys_status(ByVal company_id As String, ByVal company_key As String, ByVal functions As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the status call; its IAsyncResult must be given to
            ' Endfensavo_get_sys_status to collect the DataSet or the exception.
            Return Me.BeginInvoke("fensavo_get_sys_status", New Object() {company_id, company_key, functions}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_sys_status(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks if the status request is still running, and throws if it failed.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_sys_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal functions As String)
            ' Forwards with a Nothing userState.
            Me.fensavo_get_sys_statusAsync(company_id, company_key, functions, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_sys_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal functions As String, ByVal userState As Object)
            If (Me.fensavo_get_sys_statusOperationCompleted Is Nothing) Then
                Me.fensavo_get_sys_statusOperationCompleted = AddressOf Me.Onfensavo_get_sys_statusOperationCompleted
            End If
            ' Uses the status operation's own cached delegate, so completions raise only
            ' fensavo_get_sys_statusCompleted.
            Me.InvokeAsync("fensavo_get_sys_status", New Object() {company_id, company_key, functions}, Me.fensavo_get_sys_statusOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_sys_statusOperationCompleted(ByVal arg As Object)
            ' With no handler attached, a finished status request is discarded here.
            If (Not (Me.fensavo_get_sys_statusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_sys_statusCompleted(Me, New fensavo_get_sys_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_sys_status_2_6_I", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_sys_status_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal functions As String) As System.Data.DataSet
            ' The parameters are the same as fensavo_get_sys_status, but the SOAP action differs.
            ' Switching between the two is only a change of method, not of arguments.
            Dim results() As Object = Me.Invoke("fensavo_get_sys_status_2_6_I", New Object() {company_id, company_key, functions})
            ' The reply is read exactly as in fensavo_get_sys_status, so callers get the same
            ' result type from either status variant.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_sys_status_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal functions As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Three-value Begin form of the 2_6_I status call. The name string picks the SOAP
            ' action, and the array order must match the blocking method.
            Return Me.BeginInvoke("fensavo_get_sys_status_2_6_I", New Object() {company_id, company_key, functions}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_sys_status_2_6_I(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any failure of the 2_6_I request, then returns element 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_sys_status_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal functions As String)
            ' Forwards with a Nothing userState to the four-argument overload.
            Me.fensavo_get_sys_status_2_6_IAsync(company_id, company_key, functions, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_sys_status_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal functions As String, ByVal userState As Object)
            If (Me.fensavo_get_sys_status_2_6_IOperationCompleted Is Nothing) Then
                Me.fensavo_get_sys_status_2_6_IOperationCompleted = AddressOf Me.Onfensavo_get_sys_status_2_6_IOperationCompleted
            End If
            ' Completion goes through the 2_6_I delegate and raises only
            ' fensavo_get_sys_status_2_6_ICompleted, never the plain status event.
            Me.InvokeAsync("fensavo_get_sys_status_2_6_I", New Object() {company_id, company_key, functions}, Me.fensavo_get_sys_status_2_6_IOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_sys_status_2_6_IOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_sys_status_2_6_ICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_sys_status_2_6_ICompleted(Me, New fensavo_get_sys_status_2_6_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_server_admin_get_sys_status", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_server_admin_get_sys_status(ByVal company_id As String, ByVal company_key As String, ByVal functions As String) As System.Data.DataSet
            ' Sends the same three values as fensavo_get_sys_status, but under its own SOAP
            ' action. The result is again element 0 cast to a DataSet.
            Dim results() As Object = Me.Invoke("fensavo_server_admin_get_sys_status", New Object() {company_id, company_key, functions})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_server_admin_get_sys_status(ByVal company_id As String, ByVal company_key As String, ByVal functions As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the admin status call. The returned IAsyncResult pairs only with
            ' Endfensavo_server_admin_get_sys_status.
            Return Me.BeginInvoke("fensavo_server_admin_get_sys_status", New Object() {company_id, company_key, functions}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_server_admin_get_sys_status(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the admin status request, rethrowing any fault, and returns element 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_server_admin_get_sys_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal functions As String)
            ' Forwards with a Nothing userState.
            Me.fensavo_server_admin_get_sys_statusAsync(company_id, company_key, functions, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_server_admin_get_sys_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal functions As String, ByVal userState As Object)
            If (Me.fensavo_server_admin_get_sys_statusOperationCompleted Is Nothing) Then
                Me.fensavo_server_admin_get_sys_statusOperationCompleted = AddressOf Me.Onfensavo_server_admin_get_sys_statusOperationCompleted
            End If
            ' Starts the admin status request in the background. Its outcome arrives through the
            ' admin status Completed event.
            Me.InvokeAsync("fensavo_server_admin_get_sys_status", New Object() {company_id, company_key, functions}, Me.fensavo_server_admin_get_sys_statusOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_server_admin_get_sys_statusOperationCompleted(ByVal arg As Object)
            ' The admin status event fires only when it has handlers; otherwise the result is
            ' dropped.
            If (Not (Me.fensavo_server_admin_get_sys_statusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_server_admin_get_sys_statusCompleted(Me, New fensavo_server_admin_get_sys_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_support_user", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_support_user(ByVal email As String) As System.Data.DataSet
            ' The only request in this file sent without company_id and company_key: it carries
            ' just the email string as its single wrapped element.
            Dim results() As Object = Me.Invoke("fensavo_get_support_user", New Object() {email})
            ' Element 0 of the reply is the DataSet the server returns for this email.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_support_user(ByVal email As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' A one-element array, since email is the operation's only parameter. callback and
            ' asyncState are kept by BeginInvoke.
            Return Me.BeginInvoke("fensavo_get_support_user", New Object() {email}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_support_user(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any fault from the email lookup and returns element 0 as a DataSet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_support_userAsync(ByVal email As String)
            ' Forwards with Nothing as userState, so overlapping lookups through this overload
            ' cannot be told apart by UserState.
            Me.fensavo_get_support_userAsync(email, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_support_userAsync(ByVal email As String, ByVal userState As Object)
            If (Me.fensavo_get_support_userOperationCompleted Is Nothing) Then
                Me.fensavo_get_support_userOperationCompleted = AddressOf Me.Onfensavo_get_support_userOperationCompleted
            End If
            ' Results come back through fensavo_get_support_userCompleted. A handler has to be
            ' attached before the call finishes, or the result is dropped.
            Me.InvokeAsync("fensavo_get_support_user", New Object() {email}, Me.fensavo_get_support_userOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_support_userOperationCompleted(ByVal arg As Object)
            ' Raises fensavo_get_support_userCompleted only when it has subscribers.
            If (Not (Me.fensavo_get_support_userCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_support_userCompleted(Me, New fensavo_get_support_userCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_save_support_user", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_save_support_user(ByVal company_id As String, ByVal company_key As String, ByVal email As String, ByVal first_name As String, ByVal last_name As String, ByVal direct_phone As String, ByVal mobile_phone As String, ByVal language As String) As String
            ' Sends eight strings in declaration order, and the server's string reply is the only
            ' outcome the client sees. For example, swapping first_name and last_name in this
            ' array would send each value as the other field with no client error, since both are
            ' strings.
            Dim results() As Object = Me.Invoke("fensavo_save_support_user", New Object() {company_id, company_key, email, first_name, last_name, direct_phone, mobile_phone, language})
            ' Element 0 is the String the server returned; any fault is thrown by Invoke before
            ' this line.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_save_support_user(ByVal company_id As String, ByVal company_key As String, ByVal email As String, ByVal first_name As String, ByVal last_name As String, ByVal direct_phone As String, ByVal mobile_phone As String, ByVal language As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same eight values in the same order as the blocking call, followed by callback and
            ' asyncState, which are not sent.
            Return Me.BeginInvoke("fensavo_save_support_user", New Object() {company_id, company_key, email, first_name, last_name, direct_phone, mobile_phone, language}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_save_support_user(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for the save request, rethrowing any fault, and returns the server's string
            ' from element 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_support_userAsync(ByVal company_id As String, ByVal company_key As String, ByVal email As String, ByVal first_name As String, ByVal last_name As String, ByVal direct_phone As String, ByVal mobile_phone As String, ByVal language As String)
            ' Forwards all eight values plus a Nothing userState to the overload that starts the
            ' request.
            Me.fensavo_save_support_userAsync(company_id, company_key, email, first_name, last_name, direct_phone, mobile_phone, language, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_support_userAsync(ByVal company_id As String, ByVal company_key As String, ByVal email As String, ByVal first_name As String, ByVal last_name As String, ByVal direct_phone As String, ByVal mobile_phone As String, ByVal language As String, ByVal userState As Object)
            If (Me.fensavo_save_support_userOperationCompleted Is Nothing) Then
                Me.fensavo_save_support_userOperationCompleted = AddressOf Me.Onfensavo_save_support_userOperationCompleted
            End If
            ' The save runs in the background, and its string result reaches handlers only through
            ' fensavo_save_support_userCompleted.
            Me.InvokeAsync("fensavo_save_support_user", New Object() {company_id, company_key, email, first_name, last_name, direct_phone, mobile_phone, language}, Me.fensavo_save_support_userOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_save_support_userOperationCompleted(ByVal arg As Object)
            ' Without handlers on the save event, the server's reply to a finished save is
            ' discarded here.
            If (Not (Me.fensavo_save_support_userCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_save_support_userCompleted(Me, New fensavo_save_support_userCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_save_support_user_2_5_B", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_save_support_user_2_5_B(ByVal company_id As String, ByVal company_key As String, ByVal support_company_id As String, ByVal app As String, ByVal email As String, ByVal first_name As String, ByVal last_name As String, ByVal direct_phone As String, ByVal mobile_phone As String, ByVal language As String) As String
            ' Sends ten values, two more than fensavo_save_support_user. support_company_id and
            ' app sit between company_key and email, so email moves from position 3 to position 5,
            ' and every later field likewise shifts by two compared with the older call.
            Dim results() As Object = Me.Invoke("fensavo_save_support_user_2_5_B", New Object() {company_id, company_key, support_company_id, app, email, first_name, last_name, direct_phone, mobile_phone, language})
            ' As in the older save call, the reply's element 0 is the String result.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_save_support_user_2_5_B(ByVal company_id As String, ByVal company_key As String, ByVal support_company_id As String, ByVal app As String, ByVal email As String, ByVal first_name As String, ByVal last_name As String, ByVal direct_phone As String, ByVal mobile_phone As String, ByVal language As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The ten values must appear in the same order as in fensavo_save_support_user_2_5_B,
            ' or the server receives shifted fields.
            Return Me.BeginInvoke("fensavo_save_support_user_2_5_B", New Object() {company_id, company_key, support_company_id, app, email, first_name, last_name, direct_phone, mobile_phone, language}, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
