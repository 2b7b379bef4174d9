' Calls a remote SOAP service for report data: some operations return a DataSet, others a single
' string. The class builds on SoapHttpClientProtocol, so each call turns its arguments into a
' document/literal wrapped request and parses the reply. Each operation shares one SOAP action
' across several entry points: a blocking call through Invoke, a Begin/End pair following the
' IAsyncResult pattern, and Async overloads. For the Async overloads, completion passes through a
' private handler into a public Completed event. The event path keeps one completion delegate per
' operation, created on first use and reused afterwards. Every request sends company_id and
' company_key first, then that operation's own filters.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' The attribute sets the SOAPAction header and the request and response namespaces. Literal
    ''' use with the Wrapped style places the six arguments as child elements of one wrapper element
    ''' named after the operation. Those child elements take the parameter names, so renaming a
    ''' parameter changes what goes over the wire.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mesvendor.example/ws/Service1/fensavo_report_TAK_data_3_0_N", RequestNamespace:="http://www.mesvendor.example/ws/Service1", ResponseNamespace:="http://www.mesvendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_TAK_data_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal strFom_shift As String, ByVal strTom_shift As String, ByVal strOrder_by_criteria As String) As System.Data.DataSet
        ' Invoke finds this method's SOAP metadata by the string name, so the string must match
        ' the method name exactly. The object array is matched to the parameters by position, so
        ' its order must follow the signature. The call blocks until the reply arrives and throws
        ' on a SOAP fault or transport failure.
        Dim results() As Object = Me.Invoke("fensavo_report_TAK_data_3_0_N", New Object() {company_id, company_key, username, strFom_shift, strTom_shift, strOrder_by_criteria})
        ' Index 0 of the results array holds the return value. If the reply carries no value, the
        ' cast yields Nothing instead of failing, so callers should test for Nothing before
        ' reading tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Sends the same six-argument request without blocking. callback runs once the reply or an
    ''' error is in, and asyncState comes back through IAsyncResult.AsyncState so the caller can
    ''' link the two.
    ''' </summary>
    Public Function Beginfensavo_report_TAK_data_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal strFom_shift As String, ByVal strTom_shift As String, ByVal strOrder_by_criteria As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The returned IAsyncResult is the only handle to this call. It must go to
        ' Endfensavo_report_TAK_data_3_0_N to get the DataSet or see the error.
        Return Me.BeginInvoke("fensavo_report_TAK_data_3_0_N", New Object() {company_id, company_key, username, strFom_shift, strTom_shift, strOrder_by_criteria}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes a call started by Beginfensavo_report_TAK_data_3_0_N. Passing an IAsyncResult from
    ''' another operation would unpack a reply of the wrong shape.
    ''' </summary>
    Public Function Endfensavo_report_TAK_data_3_0_N(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke waits if the call is still running, then rethrows any fault or transport error
        ' caught while it ran. Exceptions therefore surface here, not in the Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState. Calls made this way cannot be told apart in the Completed
    ''' event, and overlapping calls on one instance all share the same Nothing state.
    ''' </summary>
    Public Overloads Sub fensavo_report_TAK_data_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal strFom_shift As String, ByVal strTom_shift As String, ByVal strOrder_by_criteria As String)
        Me.fensavo_report_TAK_data_3_0_NAsync(company_id, company_key, username, strFom_shift, strTom_shift, strOrder_by_criteria, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_report_TAK_data_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal strFom_shift As String, ByVal strTom_shift As String, ByVal strOrder_by_criteria As String, ByVal userState As Object)
        ' The completion delegate is created on the first event-based call and then reused, so
        ' every later call of this operation goes through the same handler without building a new
        ' delegate.
        If (Me.fensavo_report_TAK_data_3_0_NOperationCompleted Is Nothing) Then
            Me.fensavo_report_TAK_data_3_0_NOperationCompleted = AddressOf Me.Onfensavo_report_TAK_data_3_0_NOperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply, a fault or a cancellation arrives, the base
        ' class calls the delegate with an InvokeCompletedEventArgs. It posts that call through
        ' the synchronization context captured here, so a UI caller receives it on its own thread.
        Me.InvokeAsync("fensavo_report_TAK_data_3_0_N", New Object() {company_id, company_key, username, strFom_shift, strTom_shift, strOrder_by_criteria}, Me.fensavo_report_TAK_data_3_0_NOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges the untyped base-class callback to the typed public event. arg is cast to
    ''' InvokeCompletedEventArgs, the type the base class supplies for InvokeAsync completions.
    ''' </summary>
    Private Sub Onfensavo_report_TAK_data_3_0_NOperationCompleted(ByVal arg As Object)
        ' Tests VB's hidden backing field for the event. If no handler is attached, nothing is
        ' raised, and the results and any error from the call are dropped.
        If (Not (Me.fensavo_report_TAK_data_3_0_NCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed arguments carry the raw Results array along with the error, the cancelled
            ' flag and the caller's userState. A handler should check Error and Cancelled before
            ' using the result.
            RaiseEvent fensavo_report_TAK_data_3_0_NCompleted(Me, New fensavo_report_TAK_data_3_0_NCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same binding settings as the other operations; only the action URI and operation name
    ''' differ. That name must stay identical in the Invoke, BeginInvoke and InvokeAsync strings
    ''' below.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mesvendor.example/ws/Service1/fensavo_report_oee_data_insert", RequestNamespace:="http://www.mesvendor.example/ws/Service1", ResponseNamespace:="http://www.mesvendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_oee_data_insert(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String) As String
        ' Sends seven arguments in signature order. choice travels as plain text. The two Date
        ' values are written by the XML serializer in xs:dateTime form, so their Kind (Local, Utc
        ' or Unspecified) decides whether an offset or a Z suffix is sent.
        Dim results() As Object = Me.Invoke("fensavo_report_oee_data_insert", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date, username})
        ' The reply is a single string taken from index 0. A missing value arrives as Nothing, not
        ' as an empty string.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Non-blocking form of the seven-argument request. Its IAsyncResult must later go to
    ''' Endfensavo_report_oee_data_insert to get the string.
    ''' </summary>
    Public Function Beginfensavo_report_oee_data_insert(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_oee_data_insert", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date, username}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any fault caught during the asynchronous call, then returns the string at index 0,
    ''' or Nothing if the reply carried none.
    ''' </summary>
    Public Function Endfensavo_report_oee_data_insert(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards to the full overload with Nothing as userState, so the Completed handler cannot
    ''' tell which call finished.
    ''' </summary>
    Public Overloads Sub fensavo_report_oee_data_insertAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String)
        Me.fensavo_report_oee_data_insertAsync(company_id, company_key, choice, dep_machine, start_date, stop_date, username, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_report_oee_data_insertAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String, ByVal userState As Object)
        ' Builds the completion delegate only on first use. Later calls on this instance reuse it.
        If (Me.fensavo_report_oee_data_insertOperationCompleted Is Nothing) Then
            Me.fensavo_report_oee_data_insertOperationCompleted = AddressOf Me.Onfensavo_report_oee_data_insertOperationCompleted
        End If
        ' Queues the request and returns. The outcome arrives only through
        ' Onfensavo_report_oee_data_insertOperationCompleted and the event it raises.
        Me.InvokeAsync("fensavo_report_oee_data_insert", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date, username}, Me.fensavo_report_oee_data_insertOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_report_oee_data_insertOperationCompleted(ByVal arg As Object)
        ' If no handler is subscribed when the reply lands, the string and any error from the call
        ' go unseen.
        If (Not (Me.fensavo_report_oee_data_insertCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the base results so subscribers get a typed event argument that also carries
            ' the userState given to the Async call.
            RaiseEvent fensavo_report_oee_data_insertCompleted(Me, New fensavo_report_oee_data_insertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes from/to pairs for department, category, zone and machine id, then the date range and
    ''' username: thirteen values in all.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mesvendor.example/ws/Service1/fensavo_report_oee_data_insert_2_6_I", RequestNamespace:="http://www.mesvendor.example/ws/Service1", ResponseNamespace:="http://www.mesvendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_oee_data_insert_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String) As String
        ' The thirteen values must stay in signature order. Every range bound is a String, so
        ' swapping two bounds compiles without warning but sends each value under the wrong
        ' element. For example, passing zone_to where zone_from belongs sends the upper bound as
        ' the lower one.
        Dim results() As Object = Me.Invoke("fensavo_report_oee_data_insert_2_6_I", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username})
        ' The string reply is read from index 0, the only return slot, since this operation has no
        ' out parameters.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Sends the same thirteen values in the same order as the blocking call. callback and
    ''' asyncState are not part of the SOAP body; they only drive completion on the client.
    ''' </summary>
    Public Function Beginfensavo_report_oee_data_insert_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_oee_data_insert_2_6_I", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' EndInvoke waits for the reply if needed and raises any captured error before the string is
    ''' returned.
    ''' </summary>
    Public Function Endfensavo_report_oee_data_insert_2_6_I(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Short overload that supplies Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_report_oee_data_insert_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String)
        Me.fensavo_report_oee_data_insert_2_6_IAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_report_oee_data_insert_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String, ByVal userState As Object)
        ' Lazy one-time creation of the completion delegate for this operation.
        If (Me.fensavo_report_oee_data_insert_2_6_IOperationCompleted Is Nothing) Then
            Me.fensavo_report_oee_data_insert_2_6_IOperationCompleted = AddressOf Me.Onfensavo_report_oee_data_insert_2_6_IOperationCompleted
        End If
        ' Starts the thirteen-value request. Completion is reported through the Completed event
        ' only, never through a return value.
        Me.InvokeAsync("fensavo_report_oee_data_insert_2_6_I", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username}, Me.fensavo_report_oee_data_insert_2_6_IOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_report_oee_data_insert_2_6_IOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the completion is ignored.
        If (Not (Me.fensavo_report_oee_data_insert_2_6_ICompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Converts the base completion data into the typed event arguments for this operation.
            RaiseEvent fensavo_report_oee_data_insert_2_6_ICompleted(Me, New fensavo_report_oee_data_insert_2_6_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same parameter list and order as fensavo_report_oee_data_insert_2_6_I, but bound to its own
    ''' action URI. The server tells the two apart only by the action and element names, so calling
    ''' the wrong method sends identical data to a different operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mesvendor.example/ws/Service1/fensavo_report_oee_data_insert_3_0_C", RequestNamespace:="http://www.mesvendor.example/ws/Service1", ResponseNamespace:="http://www.mesvendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_oee_data_insert_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String) As String
        ' The operation name string here must match this method's name, not that of the look-alike
        ' operation above, or Invoke would use the other method's metadata.
        Dim results() As Object = Me.Invoke("fensavo_report_oee_data_insert_3_0_C", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username})
        ' Returns the string at index 0, or Nothing if the reply carries no value.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Asynchronous start of the same thirteen-value request. The IAsyncResult must be passed to
    ''' Endfensavo_report_oee_data_insert_3_0_C.
    ''' </summary>
    Public Function Beginfensavo_report_oee_data_insert_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_oee_data_insert_3_0_C", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the call, raising any fault caught while it ran.
    ''' </summary>
    Public Function Endfensavo_report_oee_data_insert_3_0_C(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_report_oee_data_insert_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String)
        Me.fensavo_report_oee_data_insert_3_0_CAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_report_oee_data_insert_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String, ByVal userState As Object)
        ' Creates the completion delegate once and keeps it for later calls.
        If (Me.fensavo_report_oee_data_insert_3_0_COperationCompleted Is Nothing) Then
            Me.fensavo_report_oee_data_insert_3_0_COperationCompleted = AddressOf Me.Onfensavo_report_oee_data_insert_3_0_COperationCompleted
        End If
        ' Queues the request; the outcome arrives through
        ' Onfensavo_report_oee_data_insert_3_0_COperationCompleted.
        Me.InvokeAsync("fensavo_report_oee_data_insert_3_0_C", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username}, Me.fensavo_report_oee_data_insert_3_0_COperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_report_oee_data_insert_3_0_COperationCompleted(ByVal arg As Object)
        ' Raises nothing when no handler is attached.
        If (Not (Me.fensavo_report_oee_data_insert_3_0_CCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the results, error, cancelled flag and userState to subscribers in typed
            ' form.
            RaiseEvent fensavo_report_oee_data_insert_3_0_CCompleted(Me, New fensavo_report_oee_data_insert_3_0_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike the Date-typed operations, start_date and stop_date are Strings here. The client
    ''' writes the caller's text into the elements unchanged, so the caller alone decides the date
    ''' format the server has to parse.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mesvendor.example/ws/Service1/fensavo_report_TAK_data_insert_15_2_69", RequestNamespace:="http://www.mesvendor.example/ws/Service1", ResponseNamespace:="http://www.mesvendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_TAK_data_insert_15_2_69(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String) As String
        ' Seventeen values. The shift and tool ranges come after username, not next to the other
        ' range pairs, so positional mistakes are easy when extending this list.
        Dim results() As Object = Me.Invoke("fensavo_report_TAK_data_insert_15_2_69", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to})
        ' The string reply is read from index 0.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Non-blocking form of the seventeen-value request; the date strings are again sent exactly as
    ''' given.
    ''' </summary>
    Public Function Beginfensavo_report_TAK_data_insert_15_2_69(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_TAK_data_insert_15_2_69", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows captured errors, then returns the string reply.
    ''' </summary>
    Public Function Endfensavo_report_TAK_data_insert_15_2_69(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Convenience overload that supplies Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_report_TAK_data_insert_15_2_69Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String)
        Me.fensavo_report_TAK_data_insert_15_2_69Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_report_TAK_data_insert_15_2_69Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal userState As Object)
        ' The completion delegate is built once on first use.
        If (Me.fensavo_report_TAK_data_insert_15_2_69OperationCompleted Is Nothing) Then
            Me.fensavo_report_TAK_data_insert_15_2_69OperationCompleted = AddressOf Me.Onfensavo_report_TAK_data_insert_15_2_69OperationCompleted
        End If
        ' Queues the seventeen-value request for event-based completion.
        Me.InvokeAsync("fensavo_report_TAK_data_insert_15_2_69", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to}, Me.fensavo_report_TAK_data_insert_15_2_69OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_report_TAK_data_insert_15_2_69OperationCompleted(ByVal arg As Object)
        ' Ignores the completion when nothing is subscribed.
        If (Not (Me.fensavo_report_TAK_data_insert_15_2_69CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the typed Completed event with the base completion data.
            RaiseEvent fensavo_report_TAK_data_insert_15_2_69Completed(Me, New fensavo_report_TAK_data_insert_15_2_69CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same seventeen-parameter layout as fensavo_report_TAK_data_insert_15_2_69, except that
    ''' start_date and stop_date are Date. The serializer formats them as xs:dateTime instead of
    ''' sending caller text, and the action URI differs.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mesvendor.example/ws/Service1/fensavo_report_TAK_data_insert_3_0_M", RequestNamespace:="http://www.mesvendor.example/ws/Service1", ResponseNamespace:="http://www.mesvendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_TAK_data_insert_3_0_M(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String) As String
        ' Argument order matches the signature: ranges, the two dates, username, then the shift
        ' and tool ranges.
        Dim results() As Object = Me.Invoke("fensavo_report_TAK_data_insert_3_0_M", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to})
        ' Returns the string reply at index 0.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Starts the Date-typed seventeen-value request without blocking.
    ''' </summary>
    Public Function Beginfensavo_report_TAK_data_insert_3_0_M(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_TAK_data_insert_3_0_M", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' EndInvoke surfaces any error from the call here, then the string is returned.
    ''' </summary>
    Public Function Endfensavo_report_TAK_data_insert_3_0_M(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_report_TAK_data_insert_3_0_MAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String)
        Me.fensavo_report_TAK_data_insert_3_0_MAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_report_TAK_data_insert_3_0_MAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal userState As Object)
        ' Creates the completion delegate on first use and keeps it.
        If (Me.fensavo_report_TAK_data_insert_3_0_MOperationCompleted Is Nothing) Then
            Me.fensavo_report_TAK_data_insert_3_0_MOperationCompleted = AddressOf Me.Onfensavo_report_TAK_data_insert_3_0_MOperationCompleted
        End If
        ' Queues the request and reports the outcome through the Completed event.
        Me.InvokeAsync("fensavo_report_TAK_data_insert_3_0_M", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to}, Me.fensavo_report_TAK_data_insert_3_0_MOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_report_TAK_data_insert_3_0_MOperationCompleted(ByVal arg As Object)
        ' Drops the completion when no handler is attached.
        If (Not (Me.fensavo_report_TAK_data_insert_3_0_MCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands subscribers the typed completion arguments.
            RaiseEvent fensavo_report_TAK_data_insert_3_0_MCompleted(Me, New fensavo_report_TAK_data_insert_3_0_MCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Here choice is an Integer and is serialized as a number, while the choice of
    ''' fensavo_report_oee_data_insert is sent as text. The reply is a DataSet, not a string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mesvendor.example/ws/Service1/fensavo_report_stop_reason", RequestNamespace:="http://www.mesvendor.example/ws/Service1", ResponseNamespace:="http://www.mesvendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_stop_reason(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String) As System.Data.DataSet
        ' Seven values in signature order: the credentials, choice, machine_id, the two Date
        ' bounds, and stop_reason.
        Dim results() As Object = Me.Invoke("fensavo_report_stop_reason", New Object() {company_id, company_key, choice, machine_id, start_date, stop_date, stop_reason})
        ' Casts index 0 to DataSet; the result is Nothing if the reply carries none.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Non-blocking form; the DataSet is obtained through Endfensavo_report_stop_reason.
    ''' </summary>
    Public Function Beginfensavo_report_stop_reason(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_stop_reason", New Object() {company_id, company_key, choice, machine_id, start_date, stop_date, stop_reason}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows captured errors, then returns the DataSet.
    ''' </summary>
    Public Function Endfensavo_report_stop_reason(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Short overload with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_report_stop_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String)
        Me.fensavo_report_stop_reasonAsync(company_id, company_key, choice, machine_id, start_date, stop_date, stop_reason, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_report_stop_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String, ByVal userState As Object)
        ' Lazy one-time creation of the completion delegate.
        If (Me.fensavo_report_stop_reasonOperationCompleted Is Nothing) Then
            Me.fensavo_report_stop_reasonOperationCompleted = AddressOf Me.Onfensavo_report_stop_reasonOperationCompleted
        End If
        ' Queues the seven-value request for event-based completion.
        Me.InvokeAsync("fensavo_report_stop_reason", New Object() {company_id, company_key, choice, machine_id, start_date, stop_date, stop_reason}, Me.fensavo_report_stop_reasonOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_report_stop_reasonOperationCompleted(ByVal arg As Object)
        ' Without a subscriber the DataSet is discarded.
        If (Not (Me.fensavo_report_stop_reasonCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the typed Completed event for this operation.
            RaiseEvent fensavo_report_stop_reasonCompleted(Me, New fensavo_report_stop_reasonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Filters by part_no and a Date range; returns a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mesvendor.example/ws/Service1/fensavo_report_special_function2", RequestNamespace:="http://www.mesvendor.example/ws/Service1", ResponseNamespace:="http://www.mesvendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_special_function2(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
        ' Five values in signature order; the dates go out in xs:dateTime form.
        Dim results() As Object = Me.Invoke("fensavo_report_special_function2", New Object() {company_id, company_key, part_no, start_date, stop_date})
        ' Index 0 is cast to DataSet, giving Nothing for an empty reply.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the five-value request asynchronously.
    ''' </summary>
    Public Function Beginfensavo_report_special_function2(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_special_function2", New Object() {company_id, company_key, part_no, start_date, stop_date}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the call, raising any captured fault before returning the DataSet.
    ''' </summary>
    Public Function Endfensavo_report_special_function2(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_report_special_function2Async(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal start_date As Date, ByVal stop_date As Date)
        Me.fensavo_report_special_function2Async(company_id, company_key, part_no, start_date, stop_date, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_report_special_function2Async(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
        ' The completion delegate is built once and reused.
        If (Me.fensavo_report_special_function2OperationCompleted Is Nothing) Then
            Me.fensavo_report_special_function2OperationCompleted = AddressOf Me.Onfensavo_report_special_function2OperationCompleted
        End If
        ' Queues the request; the outcome arrives through the Completed event.
        Me.InvokeAsync("fensavo_report_special_function2", New Object() {company_id, company_key, part_no, start_date, stop_date}, Me.fensavo_report_special_function2OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_report_special_function2OperationCompleted(ByVal arg As Object)
        ' Skips raising when no handler is subscribed.
        If (Not (Me.fensavo_report_special_function2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the base completion data into the typed event arguments.
            RaiseEvent fensavo_report_special_function2Completed(Me, New fensavo_report_special_function2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' String-dated counterpart of fensavo_report_special_function2. Both dates are sent as the
    ''' caller's text, unparsed and unformatted on this side.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mesvendor.example/ws/Service1/fensavo_report_special_function2_15_2_15", RequestNamespace:="http://www.mesvendor.example/ws/Service1", ResponseNamespace:="http://www.mesvendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_special_function2_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal start_date As String, ByVal stop_date As String) As System.Data.DataSet
        ' Five values in signature order, under this operation's own name.
        Dim results() As Object = Me.Invoke("fensavo_report_special_function2_15_2_15", New Object() {company_id, company_key, part_no, start_date, stop_date})
        ' Returns the DataSet at index 0, or Nothing if the reply carries none.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the string-dated request without blocking. The returned IAsyncResult is the handle
    ''' EndInvoke needs to produce the results array, whose index 0 holds the DataSet.
    ''' </summary>
    Public Function Beginfensavo_report_special_function2_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal start_date As String, ByVal stop_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_special_function2_15_2_15", New Object() {company_id, company_key, part_no, start_date, stop_date}, callback, asyncState)
    End Function
    
End Class
