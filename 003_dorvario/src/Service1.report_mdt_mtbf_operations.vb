' Calls remote SOAP operations through the SoapHttpClientProtocol base class and returns a DataSet
' or a String from each one. Operations come in up to three shapes: a blocking method that hands
' its arguments to Invoke and casts the first result, a Begin/End pair over BeginInvoke and
' EndInvoke, and Async overloads over InvokeAsync. For Async calls, InvokeAsync passes control to
' a private On...OperationCompleted handler, which wraps the InvokeCompletedEventArgs and raises
' the matching Completed event. The only state kept for each operation is a callback delegate
' field, set on the first Async call and reused after that. Completed handlers must be attached
' before an Async call starts, and each End call needs the IAsyncResult from its own Begin call.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_MDTAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String, ByVal userState As Object)
        ' The delegate is created once per proxy instance and stored in the field. Later Async
        ' calls reuse it rather than building a new one each time.
        If (Me.fensavo_report_MDTOperationCompleted Is Nothing) Then
            ' AddressOf binds the handler to this instance, so completion raises the event on the
            ' same proxy that started the call.
            Me.fensavo_report_MDTOperationCompleted = AddressOf Me.Onfensavo_report_MDTOperationCompleted
        End If
        ' InvokeAsync returns without waiting. The string names the member whose SOAP attribute
        ' and parameter list describe the request, and the array is matched to that list by
        ' position, so choice goes out as element 2. userState comes back unchanged in the
        ' completion arguments, and CancelAsync uses it to identify which pending call to cancel.
        Me.InvokeAsync("fensavo_report_MDT", New Object() {company_id, company_key, choice, department, start_date, stop_date, username}, Me.fensavo_report_MDTOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the InvokeCompletedEventArgs that InvokeAsync builds when the call ends, whether
    ''' the call succeeded, faulted or was cancelled.
    ''' </summary>
    Private Sub Onfensavo_report_MDTOperationCompleted(ByVal arg As Object)
        ' fensavo_report_MDTCompletedEvent is the backing field VB creates for the event and is
        ' Nothing while no handler is attached. With no handler, the result and any error of the
        ' call are dropped without notice.
        If (Not (Me.fensavo_report_MDTCompletedEvent) Is Nothing) Then
            ' The cast relies on arg being the InvokeCompletedEventArgs that InvokeAsync supplies.
            ' This private handler is reached only through the delegate stored in
            ' fensavo_report_MDTAsync.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed on so that subscribers can tell a
            ' faulted or cancelled call from one whose data is in Results. InvokeAsync posts
            ' completion through the synchronization context captured when the call began, so for
            ' a call started on a UI thread the handler runs on that thread.
            RaiseEvent fensavo_report_MDTCompleted(Me, New fensavo_report_MDTCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_report_MDT_2_6_I", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_MDT_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal username As String) As System.Data.DataSet
        ' Invoke blocks the calling thread until the response arrives or the Timeout set on the
        ' base class expires. A SOAP fault surfaces as a SoapException and a transport failure as
        ' a WebException, so the line below runs only on success.
        Dim results() As Object = Me.Invoke("fensavo_report_MDT_2_6_I", New Object() {company_id, company_key, username})
        ' Invoke puts the return value first, followed by any ByRef values. With no ByRef
        ' parameters here, results holds one element. CType passes Nothing through, so a missing
        ' DataSet reaches the caller as Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_report_MDT_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returns at once. The outcome of the call, including any fault, is held until
        ' Endfensavo_report_MDT_2_6_I is called with the IAsyncResult returned here. The callback
        ' runs on a worker thread, so UI code must marshal back itself.
        Return Me.BeginInvoke("fensavo_report_MDT_2_6_I", New Object() {company_id, company_key, username}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_report_MDT_2_6_I(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke waits if the call is still running and rethrows any error the call raised. A
        ' failure started by Begin therefore shows up here, not in Begin.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Unpacked the same way as the blocking form: element 0 is the DataSet, and Nothing stays
        ' Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_MDT_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String)
        ' Passes Nothing as userState. Completed handlers therefore cannot use the state to tell
        ' apart several calls started through this overload.
        Me.fensavo_report_MDT_2_6_IAsync(company_id, company_key, username, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_MDT_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal userState As Object)
        ' The delegate field is filled lazily, once per proxy instance. Until then it is Nothing.
        If (Me.fensavo_report_MDT_2_6_IOperationCompleted Is Nothing) Then
            Me.fensavo_report_MDT_2_6_IOperationCompleted = AddressOf Me.Onfensavo_report_MDT_2_6_IOperationCompleted
        End If
        ' Only three values are sent. Their order (company_id, company_key, username) must follow
        ' the parameters of fensavo_report_MDT_2_6_I, because InvokeAsync pairs values with that
        ' member's list by position.
        Me.InvokeAsync("fensavo_report_MDT_2_6_I", New Object() {company_id, company_key, username}, Me.fensavo_report_MDT_2_6_IOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the call started by fensavo_report_MDT_2_6_IAsync ends.
    ''' </summary>
    Private Sub Onfensavo_report_MDT_2_6_IOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the finished call stops here and its DataSet or error is lost.
        ' Attach a handler to fensavo_report_MDT_2_6_ICompleted before starting the call.
        If (Not (Me.fensavo_report_MDT_2_6_ICompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The new event arguments carry the same Results array. A subscriber reading the
            ' DataSet should first check Error and Cancelled, since Results holds nothing useful
            ' after a fault.
            RaiseEvent fensavo_report_MDT_2_6_ICompleted(Me, New fensavo_report_MDT_2_6_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_report_MDT_insert", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_MDT_insert(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String) As String
        ' choice is a String here but an Integer in fensavo_report_MDTAsync, so callers must pass
        ' the text form the service expects. start_date and stop_date go out as xsd:dateTime, so
        ' the Kind of each Date decides whether an offset is written.
        Dim results() As Object = Me.Invoke("fensavo_report_MDT_insert", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date, username})
        ' The service's string reply is element 0. A Nothing reply passes through CType unchanged,
        ' so callers should not assume a non-empty string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_report_MDT_insert(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returns at once. The string result, or any error, is read by passing the returned
        ' IAsyncResult to Endfensavo_report_MDT_insert.
        Return Me.BeginInvoke("fensavo_report_MDT_insert", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date, username}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_report_MDT_insert(ByVal asyncResult As System.IAsyncResult) As String
        ' Any fault from the insert call is rethrown here, not at Beginfensavo_report_MDT_insert.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same single-element unpacking as the blocking fensavo_report_MDT_insert.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_MDT_insertAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String)
        ' Forwards with Nothing as userState to the full overload below, which holds the delegate
        ' setup.
        Me.fensavo_report_MDT_insertAsync(company_id, company_key, choice, dep_machine, start_date, stop_date, username, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_MDT_insertAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String, ByVal userState As Object)
        ' Lazy creation of this operation's completion delegate. Each operation has its own field,
        ' so the insert calls never share a callback with the report calls.
        If (Me.fensavo_report_MDT_insertOperationCompleted Is Nothing) Then
            Me.fensavo_report_MDT_insertOperationCompleted = AddressOf Me.Onfensavo_report_MDT_insertOperationCompleted
        End If
        ' The argument order must match the parameter list of fensavo_report_MDT_insert, since
        ' elements are named from that list by position.
        Me.InvokeAsync("fensavo_report_MDT_insert", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date, username}, Me.fensavo_report_MDT_insertOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion path for fensavo_report_MDT_insertAsync. It runs only after InvokeAsync has
    ''' finished the request.
    ''' </summary>
    Private Sub Onfensavo_report_MDT_insertOperationCompleted(ByVal arg As Object)
        ' If no handler is attached, the string result and any error are discarded without notice.
        If (Not (Me.fensavo_report_MDT_insertCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the outcome in fensavo_report_MDT_insertCompletedEventArgs. UserState is the
            ' value given to the eight-argument overload, or Nothing when the seven-argument one
            ' was used.
            RaiseEvent fensavo_report_MDT_insertCompleted(Me, New fensavo_report_MDT_insertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_report_MDT_insert_2_6_C", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_MDT_insert_2_6_C(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String) As String
        ' Takes the same seven values as fensavo_report_MDT_insert but uses its own SOAP action,
        ' so the method called is all that decides which operation runs on the server.
        Dim results() As Object = Me.Invoke("fensavo_report_MDT_insert_2_6_C", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date, username})
        ' The string returned by the _2_6_C operation is element 0. Nothing from the service
        ' arrives as Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_report_MDT_insert_2_6_C(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same ordering rule as the blocking form. The result stays pending until
        ' Endfensavo_report_MDT_insert_2_6_C is called.
        Return Me.BeginInvoke("fensavo_report_MDT_insert_2_6_C", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date, username}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_report_MDT_insert_2_6_C(ByVal asyncResult As System.IAsyncResult) As String
        ' Waits for the pending _2_6_C call if needed, then returns its values or rethrows its
        ' error.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Element 0 is the string result, as in the blocking form.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_MDT_insert_2_6_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String)
        ' Shorter overload that adds Nothing as userState and delegates.
        Me.fensavo_report_MDT_insert_2_6_CAsync(company_id, company_key, choice, dep_machine, start_date, stop_date, username, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_MDT_insert_2_6_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String, ByVal userState As Object)
        ' The same guard pattern as the other Async methods. After the first call the delegate is
        ' reused for every later _2_6_C request on this proxy.
        If (Me.fensavo_report_MDT_insert_2_6_COperationCompleted Is Nothing) Then
            Me.fensavo_report_MDT_insert_2_6_COperationCompleted = AddressOf Me.Onfensavo_report_MDT_insert_2_6_COperationCompleted
        End If
        ' The seven values keep the same order as in fensavo_report_MDT_insert. Only the method
        ' name string differs, and that string selects the SOAP action.
        Me.InvokeAsync("fensavo_report_MDT_insert_2_6_C", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date, username}, Me.fensavo_report_MDT_insert_2_6_COperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handler reached only through fensavo_report_MDT_insert_2_6_COperationCompleted.
    ''' </summary>
    Private Sub Onfensavo_report_MDT_insert_2_6_COperationCompleted(ByVal arg As Object)
        ' Skips raising when nobody is listening, so the result is dropped.
        If (Not (Me.fensavo_report_MDT_insert_2_6_CCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises fensavo_report_MDT_insert_2_6_CCompleted with the call's outcome and the
            ' caller's userState.
            RaiseEvent fensavo_report_MDT_insert_2_6_CCompleted(Me, New fensavo_report_MDT_insert_2_6_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_report_MDT_insert_15_2_15", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_MDT_insert_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String) As String
        ' Dates are Strings here, unlike the Date-typed variants, so they are sent exactly as
        ' given with no formatting or parsing. The service sees whatever text the caller built.
        ' Every filter is a String next to another String, so swapping two arguments still
        ' compiles but sends the wrong range. Unlike fensavo_report_MTBF_insert_15_2_15, this
        ' operation takes no shift range.
        Dim results() As Object = Me.Invoke("fensavo_report_MDT_insert_15_2_15", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username})
        ' Element 0 holds the string reply. With no ByRef parameters, the array has no other
        ' entries.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_report_MDT_insert_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends all thirteen strings in the declared order. For example, machine_id_from is
        ' element 8 and start_date is element 10, and the outcome is read later through
        ' Endfensavo_report_MDT_insert_15_2_15.
        Return Me.BeginInvoke("fensavo_report_MDT_insert_15_2_15", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_report_MDT_insert_15_2_15(ByVal asyncResult As System.IAsyncResult) As String
        ' Rethrows any fault from the thirteen-value call when it is ended.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Casts element 0 to String, and Nothing stays Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_MDT_insert_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String)
        ' Adds Nothing as userState and calls the fourteen-argument overload.
        Me.fensavo_report_MDT_insert_15_2_15Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_MDT_insert_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal userState As Object)
        ' Creates this operation's completion delegate on first use only.
        If (Me.fensavo_report_MDT_insert_15_2_15OperationCompleted Is Nothing) Then
            ' Binds the callback to this proxy so the Completed event fires on it.
            Me.fensavo_report_MDT_insert_15_2_15OperationCompleted = AddressOf Me.Onfensavo_report_MDT_insert_15_2_15OperationCompleted
        End If
        ' The order of the thirteen values must match the declared parameters of
        ' fensavo_report_MDT_insert_15_2_15.
        Me.InvokeAsync("fensavo_report_MDT_insert_15_2_15", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username}, Me.fensavo_report_MDT_insert_15_2_15OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for fensavo_report_MDT_insert_15_2_15Async.
    ''' </summary>
    Private Sub Onfensavo_report_MDT_insert_15_2_15OperationCompleted(ByVal arg As Object)
        ' Without a subscriber to fensavo_report_MDT_insert_15_2_15Completed, the outcome is not
        ' reported anywhere.
        If (Not (Me.fensavo_report_MDT_insert_15_2_15CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Carries Results, Error, Cancelled and the caller's userState into the specific event
            ' arguments type.
            RaiseEvent fensavo_report_MDT_insert_15_2_15Completed(Me, New fensavo_report_MDT_insert_15_2_15CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_report_MDT_insert_2_6_I", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_MDT_insert_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String) As String
        ' Takes the same thirteen values as fensavo_report_MDT_insert_15_2_15, but the dates are
        ' Date values serialized as xsd:dateTime instead of raw text.
        Dim results() As Object = Me.Invoke("fensavo_report_MDT_insert_2_6_I", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username})
        ' Element 0 is the string reply of the _2_6_I insert.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_report_MDT_insert_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The result is read later through Endfensavo_report_MDT_insert_2_6_I with the returned
        ' IAsyncResult.
        Return Me.BeginInvoke("fensavo_report_MDT_insert_2_6_I", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_report_MDT_insert_2_6_I(ByVal asyncResult As System.IAsyncResult) As String
        ' Blocks until the call started by Beginfensavo_report_MDT_insert_2_6_I is done, then
        ' returns or rethrows.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same single-value unpacking as the blocking form.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_MDT_insert_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String)
        ' Forwards with Nothing as userState. Calls made this way cannot be told apart by state in
        ' the Completed handler.
        Me.fensavo_report_MDT_insert_2_6_IAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_MDT_insert_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String, ByVal userState As Object)
        ' The delegate is set once, then reused for later calls on this instance.
        If (Me.fensavo_report_MDT_insert_2_6_IOperationCompleted Is Nothing) Then
            Me.fensavo_report_MDT_insert_2_6_IOperationCompleted = AddressOf Me.Onfensavo_report_MDT_insert_2_6_IOperationCompleted
        End If
        ' Parameter order and names must match fensavo_report_MDT_insert_2_6_I exactly.
        Me.InvokeAsync("fensavo_report_MDT_insert_2_6_I", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username}, Me.fensavo_report_MDT_insert_2_6_IOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the outcome of fensavo_report_MDT_insert_2_6_IAsync from InvokeAsync.
    ''' </summary>
    Private Sub Onfensavo_report_MDT_insert_2_6_IOperationCompleted(ByVal arg As Object)
        ' Drops the result when no handler is attached to
        ' fensavo_report_MDT_insert_2_6_ICompleted.
        If (Not (Me.fensavo_report_MDT_insert_2_6_ICompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the Completed event with the outcome and the original userState.
            RaiseEvent fensavo_report_MDT_insert_2_6_ICompleted(Me, New fensavo_report_MDT_insert_2_6_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_report_MTBF_insert", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_MTBF_insert(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String) As String
        ' Sends the same seven values, in the same order, as fensavo_report_MDT_insert. Only the
        ' SOAP action differs, and it comes from the attribute of this method.
        Dim results() As Object = Me.Invoke("fensavo_report_MTBF_insert", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date, username})
        ' The string result is element 0, and Nothing passes through unchanged.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_report_MTBF_insert(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The result is read later through Endfensavo_report_MTBF_insert.
        Return Me.BeginInvoke("fensavo_report_MTBF_insert", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date, username}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_report_MTBF_insert(ByVal asyncResult As System.IAsyncResult) As String
        ' Any fault of the MTBF insert surfaces here when the call is ended.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same unpacking as fensavo_report_MTBF_insert.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_MTBF_insertAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String)
        ' Adds Nothing as userState and delegates to the eight-argument overload.
        Me.fensavo_report_MTBF_insertAsync(company_id, company_key, choice, dep_machine, start_date, stop_date, username, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_MTBF_insertAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String, ByVal userState As Object)
        ' Fills this operation's delegate field on the first Async call only.
        If (Me.fensavo_report_MTBF_insertOperationCompleted Is Nothing) Then
            Me.fensavo_report_MTBF_insertOperationCompleted = AddressOf Me.Onfensavo_report_MTBF_insertOperationCompleted
        End If
        ' The order must match the parameter list of fensavo_report_MTBF_insert.
        Me.InvokeAsync("fensavo_report_MTBF_insert", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date, username}, Me.fensavo_report_MTBF_insertOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler reached through fensavo_report_MTBF_insertOperationCompleted.
    ''' </summary>
    Private Sub Onfensavo_report_MTBF_insertOperationCompleted(ByVal arg As Object)
        ' No subscriber means the result and any error are discarded.
        If (Not (Me.fensavo_report_MTBF_insertCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the call's outcome and userState on to fensavo_report_MTBF_insertCompleted
            ' subscribers.
            RaiseEvent fensavo_report_MTBF_insertCompleted(Me, New fensavo_report_MTBF_insertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_report_MTBF_insert_2_6_C", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_MTBF_insert_2_6_C(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String) As String
        ' Same values as fensavo_report_MTBF_insert but a separate SOAP action, so the server runs
        ' a different operation.
        Dim results() As Object = Me.Invoke("fensavo_report_MTBF_insert_2_6_C", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date, username})
        ' Element 0 holds the string reply.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_report_MTBF_insert_2_6_C(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The result is read later through Endfensavo_report_MTBF_insert_2_6_C.
        Return Me.BeginInvoke("fensavo_report_MTBF_insert_2_6_C", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date, username}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_report_MTBF_insert_2_6_C(ByVal asyncResult As System.IAsyncResult) As String
        ' Waits for completion if needed, then returns the values or rethrows the error of the
        ' _2_6_C call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Casts the single result to String.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_MTBF_insert_2_6_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String)
        ' Shorter overload that passes Nothing as userState.
        Me.fensavo_report_MTBF_insert_2_6_CAsync(company_id, company_key, choice, dep_machine, start_date, stop_date, username, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_MTBF_insert_2_6_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String, ByVal userState As Object)
        ' Lazily creates and caches the completion delegate for this operation.
        If (Me.fensavo_report_MTBF_insert_2_6_COperationCompleted Is Nothing) Then
            Me.fensavo_report_MTBF_insert_2_6_COperationCompleted = AddressOf Me.Onfensavo_report_MTBF_insert_2_6_COperationCompleted
        End If
        ' The order must match the parameter list of fensavo_report_MTBF_insert_2_6_C.
        Me.InvokeAsync("fensavo_report_MTBF_insert_2_6_C", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date, username}, Me.fensavo_report_MTBF_insert_2_6_COperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the call from fensavo_report_MTBF_insert_2_6_CAsync ends.
    ''' </summary>
    Private Sub Onfensavo_report_MTBF_insert_2_6_COperationCompleted(ByVal arg As Object)
        ' The event is raised only when a handler is attached.
        If (Not (Me.fensavo_report_MTBF_insert_2_6_CCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes Results, Error, Cancelled and UserState on to
            ' fensavo_report_MTBF_insert_2_6_CCompleted.
            RaiseEvent fensavo_report_MTBF_insert_2_6_CCompleted(Me, New fensavo_report_MTBF_insert_2_6_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_report_MTBF_insert_2_6_I", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_MTBF_insert_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String) As String
        ' Fifteen values: the two shift strings sit at elements 10 and 11, ahead of the dates at
        ' 12 and 13. Because shift_from and shift_to are Strings next to other Strings, swapping
        ' arguments compiles but sends the wrong range. start_date and stop_date are Dates
        ' serialized as xsd:dateTime.
        Dim results() As Object = Me.Invoke("fensavo_report_MTBF_insert_2_6_I", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, username})
        ' Element 0 is the string reply, and a Nothing reply stays Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_report_MTBF_insert_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same fifteen-value order as the blocking form. The outcome is read by passing
        ' the returned IAsyncResult to Endfensavo_report_MTBF_insert_2_6_I.
        Return Me.BeginInvoke("fensavo_report_MTBF_insert_2_6_I", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, username}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_report_MTBF_insert_2_6_I(ByVal asyncResult As System.IAsyncResult) As String
        ' Blocks until the call is done, then returns its values or rethrows its error.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same single-element unpacking as the blocking form.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_MTBF_insert_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String)
        ' Adds Nothing as userState, making the argument count sixteen for the full overload.
        Me.fensavo_report_MTBF_insert_2_6_IAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, username, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_MTBF_insert_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String, ByVal userState As Object)
        ' Creates the completion delegate once per proxy instance.
        If (Me.fensavo_report_MTBF_insert_2_6_IOperationCompleted Is Nothing) Then
            Me.fensavo_report_MTBF_insert_2_6_IOperationCompleted = AddressOf Me.Onfensavo_report_MTBF_insert_2_6_IOperationCompleted
        End If
        ' The order must match the parameter list of fensavo_report_MTBF_insert_2_6_I.
        Me.InvokeAsync("fensavo_report_MTBF_insert_2_6_I", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, username}, Me.fensavo_report_MTBF_insert_2_6_IOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for fensavo_report_MTBF_insert_2_6_IAsync.
    ''' </summary>
    Private Sub Onfensavo_report_MTBF_insert_2_6_IOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the outcome of the call is dropped.
        If (Not (Me.fensavo_report_MTBF_insert_2_6_ICompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises fensavo_report_MTBF_insert_2_6_ICompleted with the call's outcome and the
            ' caller's userState.
            RaiseEvent fensavo_report_MTBF_insert_2_6_ICompleted(Me, New fensavo_report_MTBF_insert_2_6_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_report_MTBF_insert_15_2_15", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_MTBF_insert_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String) As String
        ' Same fifteen values as fensavo_report_MTBF_insert_2_6_I, except that start_date and
        ' stop_date are Strings sent exactly as given, with no date formatting by the client.
        Dim results() As Object = Me.Invoke("fensavo_report_MTBF_insert_15_2_15", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, username})
        ' Element 0 holds the string reply. As in the other string operations, Nothing passes
        ' through the cast.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_report_MTBF_insert_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the fifteen-value call without blocking. Dates travel as the caller's text at
        ' elements 12 and 13, and the callback and asyncState go to BeginInvoke rather than into
        ' the request.
        Return Me.BeginInvoke("fensavo_report_MTBF_insert_15_2_15", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, username}, callback, asyncState)
    End Function
    
End Class
