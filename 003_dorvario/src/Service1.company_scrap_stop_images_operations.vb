' Proxies a set of remote SOAP operations, offering each in three calling styles on top of the
' inherited SoapHttpClientProtocol: a blocking method, a Begin/End pair over IAsyncResult, and an
' event-based Async pair. All three styles pack their arguments into an Object array in declared
' order. They pass it with the operation name, which must match the attributed synchronous method
' so the framework finds the SOAP action and the literal, wrapped settings. Replies come back as
' an Object array with the return value in slot 0 and any ByRef values after it. Each Async pair
' caches one completion delegate per operation, and a private handler turns the framework's
' completion data into that operation's typed Completed event.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_report_TAK_data_insert_21_11_0", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_TAK_data_insert_21_11_0(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal group_by_term As String, ByVal intFrom_availability_level As Integer, ByVal intTo_availability_level As Integer, ByVal part_from As String, ByVal part_to As String, ByVal multi_availability_level As String) As String
        ' The string must equal this method's own name, because Invoke reads the SOAP action, the
        ' namespaces and the wrapped literal style from the attribute on the method of that name.
        ' The 23 values must follow the parameter order exactly, with the two Integer levels at
        ' positions 19 and 20 and every other value a string. Server faults surface here as a
        ' SoapException, and transport failures surface as a WebException.
        Dim results() As Object = Me.Invoke("fensavo_report_TAK_data_insert_21_11_0", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to, multi_availability_level})
        ' Slot 0 holds the deserialized return element. If the reply carries no value, CType on
        ' Nothing yields Nothing, so callers must allow for a null string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_report_TAK_data_insert_21_11_0(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal group_by_term As String, ByVal intFrom_availability_level As Integer, ByVal intTo_availability_level As Integer, ByVal part_from As String, ByVal part_to As String, ByVal multi_availability_level As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking and returns at once. The callback, if one is
        ' given, runs when the reply or failure arrives, and asyncState comes back on the
        ' IAsyncResult. The caller must later pass that IAsyncResult to the matching End method,
        ' which is where any fault is reported.
        Return Me.BeginInvoke("fensavo_report_TAK_data_insert_21_11_0", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to, multi_availability_level}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_report_TAK_data_insert_21_11_0(ByVal asyncResult As System.IAsyncResult) As String
        ' EndInvoke blocks until the call started by the matching Begin method has finished, and
        ' rethrows any fault or transport error from that call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Unpacks the result the same way as the blocking call: slot 0 holds the returned string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_TAK_data_insert_21_11_0Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal group_by_term As String, ByVal intFrom_availability_level As Integer, ByVal intTo_availability_level As Integer, ByVal part_from As String, ByVal part_to As String, ByVal multi_availability_level As String)
        ' Forwards with a Nothing userState, so the Completed event sees Nothing as UserState. Use
        ' the other overload when several calls may be outstanding at once and must be told apart.
        Me.fensavo_report_TAK_data_insert_21_11_0Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to, multi_availability_level, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_TAK_data_insert_21_11_0Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal group_by_term As String, ByVal intFrom_availability_level As Integer, ByVal intTo_availability_level As Integer, ByVal part_from As String, ByVal part_to As String, ByVal multi_availability_level As String, ByVal userState As Object)
        ' Creates the SendOrPostCallback once and keeps it in the field, so repeated calls reuse
        ' one delegate instead of allocating a new one each time.
        If (Me.fensavo_report_TAK_data_insert_21_11_0OperationCompleted Is Nothing) Then
            Me.fensavo_report_TAK_data_insert_21_11_0OperationCompleted = AddressOf Me.Onfensavo_report_TAK_data_insert_21_11_0OperationCompleted
        End If
        ' InvokeAsync returns immediately. When the reply arrives, the framework calls the cached
        ' delegate with an InvokeCompletedEventArgs, posted through the synchronization context
        ' that was current here, so a UI caller's handlers run on its UI thread. userState travels
        ' unchanged into the event and is also the value HttpWebClientProtocol.CancelAsync
        ' accepts.
        Me.InvokeAsync("fensavo_report_TAK_data_insert_21_11_0", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to, multi_availability_level}, Me.fensavo_report_TAK_data_insert_21_11_0OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges the framework's completion callback to the typed event. It runs for success, fault
    ''' and cancellation alike, because all three are reported through the same argument object.
    ''' </summary>
    Private Sub Onfensavo_report_TAK_data_insert_21_11_0OperationCompleted(ByVal arg As Object)
        ' The event's backing delegate is tested first so that, with no subscriber, the cast and
        ' the event-args allocation are skipped and the result is simply dropped.
        If (Not (Me.fensavo_report_TAK_data_insert_21_11_0CompletedEvent) Is Nothing) Then
            ' Results is the same Object array that the blocking call unpacks, with the return
            ' value in slot 0.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are copied across unchanged, so a handler should
            ' check Error and Cancelled before trusting the result.
            RaiseEvent fensavo_report_TAK_data_insert_21_11_0Completed(Me, New fensavo_report_TAK_data_insert_21_11_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_company_scrap_16_1_79", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_company_scrap_16_1_79(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal compress_records As Boolean) As System.Data.DataSet
        ' Sends four values in order: the two identification strings, the machine id, and
        ' compress_records as a Boolean, which is serialized as an xs:boolean element. What the
        ' flag changes in the reply is decided by the server.
        Dim results() As Object = Me.Invoke("fensavo_get_company_scrap_16_1_79", New Object() {company_id, company_key, machine_id, compress_records})
        ' The DataSet is rebuilt on the client from the schema and diffgram in the reply. A
        ' missing result gives Nothing, so check for it before reading Tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_company_scrap_16_1_79(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal compress_records As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same argument array as the blocking call; the two styles differ only in when
        ' the caller gets the reply.
        Return Me.BeginInvoke("fensavo_get_company_scrap_16_1_79", New Object() {company_id, company_key, machine_id, compress_records}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_company_scrap_16_1_79(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for the call started by the matching Begin method to finish and rethrows any fault
        ' it produced.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Slot 0 is cast to DataSet exactly as in the blocking call, so a missing result arrives
        ' as Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_company_scrap_16_1_79Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal compress_records As Boolean)
        ' Forwards with a Nothing userState, so every call made through this overload reports the
        ' same UserState.
        Me.fensavo_get_company_scrap_16_1_79Async(company_id, company_key, machine_id, compress_records, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_company_scrap_16_1_79Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal compress_records As Boolean, ByVal userState As Object)
        ' Each operation has its own cached delegate and handler, so completions of different
        ' operations running at the same time on one proxy never raise each other's events.
        If (Me.fensavo_get_company_scrap_16_1_79OperationCompleted Is Nothing) Then
            Me.fensavo_get_company_scrap_16_1_79OperationCompleted = AddressOf Me.Onfensavo_get_company_scrap_16_1_79OperationCompleted
        End If
        ' Passes the same four-value array as the blocking call, along with the per-operation
        ' delegate, which receives the completion.
        Me.InvokeAsync("fensavo_get_company_scrap_16_1_79", New Object() {company_id, company_key, machine_id, compress_records}, Me.fensavo_get_company_scrap_16_1_79OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per finished asynchronous call of this scrap-fetch operation, whether it
    ''' succeeded, faulted or was cancelled.
    ''' </summary>
    Private Sub Onfensavo_get_company_scrap_16_1_79OperationCompleted(ByVal arg As Object)
        ' With no subscriber, the completion is discarded without building event args.
        If (Not (Me.fensavo_get_company_scrap_16_1_79CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the framework data in this operation's own event-args type, so subscribers of
            ' the other scrap-fetch variants are not notified.
            RaiseEvent fensavo_get_company_scrap_16_1_79Completed(Me, New fensavo_get_company_scrap_16_1_79CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_company_scrap_16_1_81", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_company_scrap_16_1_81(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal compress_records As Boolean) As System.Data.DataSet
        ' Takes the same argument list as the preceding scrap-fetch operation; only the operation
        ' name, and with it the SOAP action in the attribute, differs. A copied call therefore has
        ' to change the string and the method name together.
        Dim results() As Object = Me.Invoke("fensavo_get_company_scrap_16_1_81", New Object() {company_id, company_key, machine_id, compress_records})
        ' Casts the reply's slot 0 to DataSet; a missing result gives Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_company_scrap_16_1_81(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal compress_records As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Takes the same four values in the same order. The IAsyncResult returned must be handed
        ' to the matching End method of this variant.
        Return Me.BeginInvoke("fensavo_get_company_scrap_16_1_81", New Object() {company_id, company_key, machine_id, compress_records}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_company_scrap_16_1_81(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until this variant's request finishes and rethrows its fault if there was one.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_company_scrap_16_1_81Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal compress_records As Boolean)
        ' Forwards with Nothing as userState.
        Me.fensavo_get_company_scrap_16_1_81Async(company_id, company_key, machine_id, compress_records, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_company_scrap_16_1_81Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal compress_records As Boolean, ByVal userState As Object)
        ' Caches the completion delegate on first use; later calls reuse it.
        If (Me.fensavo_get_company_scrap_16_1_81OperationCompleted Is Nothing) Then
            Me.fensavo_get_company_scrap_16_1_81OperationCompleted = AddressOf Me.Onfensavo_get_company_scrap_16_1_81OperationCompleted
        End If
        ' The completion for this variant goes only to its own handler.
        Me.InvokeAsync("fensavo_get_company_scrap_16_1_81", New Object() {company_id, company_key, machine_id, compress_records}, Me.fensavo_get_company_scrap_16_1_81OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_company_scrap_16_1_81OperationCompleted(ByVal arg As Object)
        ' Skips building the args when nothing is subscribed to this variant's event.
        If (Not (Me.fensavo_get_company_scrap_16_1_81CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Copies Results, Error, Cancelled and UserState into the typed args for subscribers.
            RaiseEvent fensavo_get_company_scrap_16_1_81Completed(Me, New fensavo_get_company_scrap_16_1_81CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_company_scrap_16_1_113", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_company_scrap_16_1_113(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal compress_records As Boolean) As System.Data.DataSet
        ' A third variant with the identical four-value argument list, distinguished only by the
        ' operation name sent and its SOAP action.
        Dim results() As Object = Me.Invoke("fensavo_get_company_scrap_16_1_113", New Object() {company_id, company_key, machine_id, compress_records})
        ' Returns the DataSet in slot 0, or Nothing when the reply has no result.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_company_scrap_16_1_113(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal compress_records As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the request without blocking; completion is reported through callback and the
        ' IAsyncResult.
        Return Me.BeginInvoke("fensavo_get_company_scrap_16_1_113", New Object() {company_id, company_key, machine_id, compress_records}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_company_scrap_16_1_113(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for completion and surfaces any fault before unpacking.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_company_scrap_16_1_113Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal compress_records As Boolean)
        ' Forwards with Nothing as userState.
        Me.fensavo_get_company_scrap_16_1_113Async(company_id, company_key, machine_id, compress_records, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_company_scrap_16_1_113Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal compress_records As Boolean, ByVal userState As Object)
        ' Creates the delegate lazily and keeps it for the life of the proxy instance.
        If (Me.fensavo_get_company_scrap_16_1_113OperationCompleted Is Nothing) Then
            Me.fensavo_get_company_scrap_16_1_113OperationCompleted = AddressOf Me.Onfensavo_get_company_scrap_16_1_113OperationCompleted
        End If
        ' Sends the same array as the blocking call and returns at once.
        Me.InvokeAsync("fensavo_get_company_scrap_16_1_113", New Object() {company_id, company_key, machine_id, compress_records}, Me.fensavo_get_company_scrap_16_1_113OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_company_scrap_16_1_113OperationCompleted(ByVal arg As Object)
        ' No subscriber means the result is ignored.
        If (Not (Me.fensavo_get_company_scrap_16_1_113CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises this variant's own Completed event with the framework values copied
            ' unchanged.
            RaiseEvent fensavo_get_company_scrap_16_1_113Completed(Me, New fensavo_get_company_scrap_16_1_113CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_update_company_scrap_16_1_79", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_company_scrap_16_1_79(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
        ' record_no is boxed as an Integer and sent as an int element after the two identification
        ' strings. The reply carries a Boolean.
        Dim results() As Object = Me.Invoke("fensavo_update_company_scrap_16_1_79", New Object() {company_id, company_key, record_no})
        ' CType(Nothing, Boolean) yields False in Visual Basic, so a reply without a value reads
        ' the same as an explicit False.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_update_company_scrap_16_1_79(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same three values; the caller must pair the returned IAsyncResult with the
        ' matching End method.
        Return Me.BeginInvoke("fensavo_update_company_scrap_16_1_79", New Object() {company_id, company_key, record_no}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_update_company_scrap_16_1_79(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Blocks until done and rethrows any fault, so a False result always comes from a
        ' completed call, not a failed one.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Gives the same False-on-Nothing conversion as the blocking call.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_company_scrap_16_1_79Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
        ' Forwards with Nothing as userState.
        Me.fensavo_update_company_scrap_16_1_79Async(company_id, company_key, record_no, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_company_scrap_16_1_79Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
        ' Creates and caches the delegate on the first Async call only.
        If (Me.fensavo_update_company_scrap_16_1_79OperationCompleted Is Nothing) Then
            Me.fensavo_update_company_scrap_16_1_79OperationCompleted = AddressOf Me.Onfensavo_update_company_scrap_16_1_79OperationCompleted
        End If
        ' The three-value array is identical to the one the blocking call sends.
        Me.InvokeAsync("fensavo_update_company_scrap_16_1_79", New Object() {company_id, company_key, record_no}, Me.fensavo_update_company_scrap_16_1_79OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_update_company_scrap_16_1_79OperationCompleted(ByVal arg As Object)
        ' With no subscriber, the Boolean reply is dropped.
        If (Not (Me.fensavo_update_company_scrap_16_1_79CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers read the Boolean through the typed args after checking Error and
            ' Cancelled.
            RaiseEvent fensavo_update_company_scrap_16_1_79Completed(Me, New fensavo_update_company_scrap_16_1_79CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_stop_image", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_stop_image(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_image As Integer) As System.Data.DataSet
        ' stop_image is sent as an Integer after the machine id. The reply is a DataSet.
        Dim results() As Object = Me.Invoke("fensavo_get_stop_image", New Object() {company_id, company_key, machine_id, stop_image})
        ' Returns slot 0 as a DataSet, or Nothing if the reply is empty.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_stop_image(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_image As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the request without waiting; the reply is read through the matching End method.
        Return Me.BeginInvoke("fensavo_get_stop_image", New Object() {company_id, company_key, machine_id, stop_image}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_stop_image(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until the reply arrives and rethrows any fault.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_stop_imageAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_image As Integer)
        ' Forwards with Nothing as userState.
        Me.fensavo_get_stop_imageAsync(company_id, company_key, machine_id, stop_image, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_stop_imageAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_image As Integer, ByVal userState As Object)
        ' Creates and reuses one delegate per proxy for this operation.
        If (Me.fensavo_get_stop_imageOperationCompleted Is Nothing) Then
            Me.fensavo_get_stop_imageOperationCompleted = AddressOf Me.Onfensavo_get_stop_imageOperationCompleted
        End If
        ' Returns immediately; completion comes through the cached delegate on the caller's
        ' synchronization context.
        Me.InvokeAsync("fensavo_get_stop_image", New Object() {company_id, company_key, machine_id, stop_image}, Me.fensavo_get_stop_imageOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_stop_imageOperationCompleted(ByVal arg As Object)
        ' Builds no args when there is no handler.
        If (Not (Me.fensavo_get_stop_imageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises this operation's event with the framework values copied across.
            RaiseEvent fensavo_get_stop_imageCompleted(Me, New fensavo_get_stop_imageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_stop_image_link", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_stop_image_link(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_image As Integer) As System.Data.DataSet
        ' This is a separate operation from fensavo_get_stop_image, even though it takes the same
        ' arguments.
        Dim results() As Object = Me.Invoke("fensavo_get_stop_image_link", New Object() {company_id, company_key, machine_id, stop_image})
        ' Unpacked the same way as the plain stop-image call, with the DataSet in slot 0. The
        ' DataSet's shape is whatever the server returns for this operation name.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_stop_image_link(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_image As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin half of this operation; its IAsyncResult must go to the matching End method.
        Return Me.BeginInvoke("fensavo_get_stop_image_link", New Object() {company_id, company_key, machine_id, stop_image}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_stop_image_link(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for the reply and surfaces any fault.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_stop_image_linkAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_image As Integer)
        ' Forwards with Nothing as userState.
        Me.fensavo_get_stop_image_linkAsync(company_id, company_key, machine_id, stop_image, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_stop_image_linkAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_image As Integer, ByVal userState As Object)
        ' Caches the delegate on first use.
        If (Me.fensavo_get_stop_image_linkOperationCompleted Is Nothing) Then
            Me.fensavo_get_stop_image_linkOperationCompleted = AddressOf Me.Onfensavo_get_stop_image_linkOperationCompleted
        End If
        ' Sends the four values and returns without waiting for the reply.
        Me.InvokeAsync("fensavo_get_stop_image_link", New Object() {company_id, company_key, machine_id, stop_image}, Me.fensavo_get_stop_image_linkOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_stop_image_linkOperationCompleted(ByVal arg As Object)
        ' Skips the work when nothing is subscribed.
        If (Not (Me.fensavo_get_stop_image_linkCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes Results, Error, Cancelled and UserState through unchanged.
            RaiseEvent fensavo_get_stop_image_linkCompleted(Me, New fensavo_get_stop_image_linkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_stop_image_link_16_1_118", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_stop_image_link_16_1_118(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_image As Integer, ByRef run_image As Integer) As System.Data.DataSet
        ' run_image is ByRef, so its incoming value is sent as the fifth element and the server's
        ' reply carries a value back for it.
        Dim results() As Object = Me.Invoke("fensavo_get_stop_image_link_16_1_118", New Object() {company_id, company_key, machine_id, stop_image, run_image})
        ' Slot 1 holds the ByRef value returned by the server. A caller passing 5 finds the
        ' variable holding whatever the server wrote, for example 7. A missing value converts to
        ' 0.
        run_image = CType(results(1),Integer)
        ' The DataSet is still read from slot 0; ByRef values always follow the return value in
        ' the array.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_stop_image_link_16_1_118(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_image As Integer, ByVal run_image As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin takes run_image ByVal because the updated value only exists once the reply has
        ' arrived; it is read back through the End method's ByRef parameter.
        Return Me.BeginInvoke("fensavo_get_stop_image_link_16_1_118", New Object() {company_id, company_key, machine_id, stop_image, run_image}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_stop_image_link_16_1_118(ByVal asyncResult As System.IAsyncResult, ByRef run_image As Integer) As System.Data.DataSet
        ' Blocks until this call has finished and rethrows any fault; run_image is left unchanged
        ' if a fault is thrown.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Copies the server's value from slot 1 into the caller's variable, as the blocking call
        ' does.
        run_image = CType(results(1),Integer)
        ' Returns the DataSet in slot 0.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_stop_image_link_16_1_118Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_image As Integer, ByVal run_image As Integer)
        ' Forwards with Nothing as userState. The updated run_image is not returned here; it is
        ' only reachable through the event args.
        Me.fensavo_get_stop_image_link_16_1_118Async(company_id, company_key, machine_id, stop_image, run_image, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_stop_image_link_16_1_118Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_image As Integer, ByVal run_image As Integer, ByVal userState As Object)
        ' Caches the completion delegate for this operation.
        If (Me.fensavo_get_stop_image_link_16_1_118OperationCompleted Is Nothing) Then
            Me.fensavo_get_stop_image_link_16_1_118OperationCompleted = AddressOf Me.Onfensavo_get_stop_image_link_16_1_118OperationCompleted
        End If
        ' The Async style sends run_image but has no ByRef slot, so the updated value travels only
        ' inside the Results array that the Completed event receives.
        Me.InvokeAsync("fensavo_get_stop_image_link_16_1_118", New Object() {company_id, company_key, machine_id, stop_image, run_image}, Me.fensavo_get_stop_image_link_16_1_118OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_stop_image_link_16_1_118OperationCompleted(ByVal arg As Object)
        ' With no subscriber, both the DataSet and the updated run_image are discarded.
        If (Not (Me.fensavo_get_stop_image_link_16_1_118CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array is handed over, so the typed args can expose both slot 0 and
            ' slot 1.
            RaiseEvent fensavo_get_stop_image_link_16_1_118Completed(Me, New fensavo_get_stop_image_link_16_1_118CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_perform_material_outtake_by_card_no_16_1_111", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_perform_material_outtake_by_card_no_16_1_111(ByVal company_id As String, ByVal company_key As String, ByVal wo As String, ByVal op_no As String, ByVal card_no As String, ByVal dblQty As Double, ByVal strMachine_id As String, ByVal reporting_source As String) As String
        ' Sends eight values in order. dblQty is boxed as a Double and serialized as xs:double, so
        ' a fractional amount such as 2.5 passes through unchanged, while wo, op_no, card_no and
        ' strMachine_id travel as strings.
        Dim results() As Object = Me.Invoke("fensavo_perform_material_outtake_by_card_no_16_1_111", New Object() {company_id, company_key, wo, op_no, card_no, dblQty, strMachine_id, reporting_source})
        ' Returns the string in slot 0, or Nothing if the reply carries none.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_perform_material_outtake_by_card_no_16_1_111(ByVal company_id As String, ByVal company_key As String, ByVal wo As String, ByVal op_no As String, ByVal card_no As String, ByVal dblQty As Double, ByVal strMachine_id As String, ByVal reporting_source As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same eight values without blocking; the reply is collected through the
        ' matching End method.
        Return Me.BeginInvoke("fensavo_perform_material_outtake_by_card_no_16_1_111", New Object() {company_id, company_key, wo, op_no, card_no, dblQty, strMachine_id, reporting_source}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_perform_material_outtake_by_card_no_16_1_111(ByVal asyncResult As System.IAsyncResult) As String
        ' Blocks until the call is done and rethrows any fault.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_perform_material_outtake_by_card_no_16_1_111Async(ByVal company_id As String, ByVal company_key As String, ByVal wo As String, ByVal op_no As String, ByVal card_no As String, ByVal dblQty As Double, ByVal strMachine_id As String, ByVal reporting_source As String)
        ' Forwards with Nothing as userState.
        Me.fensavo_perform_material_outtake_by_card_no_16_1_111Async(company_id, company_key, wo, op_no, card_no, dblQty, strMachine_id, reporting_source, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_perform_material_outtake_by_card_no_16_1_111Async(ByVal company_id As String, ByVal company_key As String, ByVal wo As String, ByVal op_no As String, ByVal card_no As String, ByVal dblQty As Double, ByVal strMachine_id As String, ByVal reporting_source As String, ByVal userState As Object)
        ' Creates and caches one delegate per proxy for this operation.
        If (Me.fensavo_perform_material_outtake_by_card_no_16_1_111OperationCompleted Is Nothing) Then
            Me.fensavo_perform_material_outtake_by_card_no_16_1_111OperationCompleted = AddressOf Me.Onfensavo_perform_material_outtake_by_card_no_16_1_111OperationCompleted
        End If
        ' Returns immediately; the string reply reaches subscribers through the Completed event.
        Me.InvokeAsync("fensavo_perform_material_outtake_by_card_no_16_1_111", New Object() {company_id, company_key, wo, op_no, card_no, dblQty, strMachine_id, reporting_source}, Me.fensavo_perform_material_outtake_by_card_no_16_1_111OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_perform_material_outtake_by_card_no_16_1_111OperationCompleted(ByVal arg As Object)
        ' No handler means the result is dropped without building args.
        If (Not (Me.fensavo_perform_material_outtake_by_card_no_16_1_111CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises this operation's event with the framework's completion values copied across.
            RaiseEvent fensavo_perform_material_outtake_by_card_no_16_1_111Completed(Me, New fensavo_perform_material_outtake_by_card_no_16_1_111CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_perform_material_outtake_by_card_no_16_1_118", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_perform_material_outtake_by_card_no_16_1_118(ByVal company_id As String, ByVal company_key As String, ByVal wo As String, ByVal op_no As String, ByVal card_no As String, ByVal dblQty As Double, ByVal strMachine_id As String, ByVal reporting_source As String, ByVal reporting_record_link As Integer) As String
        ' Takes the same eight values as the preceding operation, plus reporting_record_link
        ' appended as a ninth, Integer value. The positions map to the wrapped request's child
        ' elements, so the array order must track the signature.
        Dim results() As Object = Me.Invoke("fensavo_perform_material_outtake_by_card_no_16_1_118", New Object() {company_id, company_key, wo, op_no, card_no, dblQty, strMachine_id, reporting_source, reporting_record_link})
        ' Slot 0 is cast to String; an empty reply yields Nothing.
        Return CType(results(0),String)
    End Function
    
End Class
