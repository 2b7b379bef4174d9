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
    Public Overloads Sub fensavo_get_cat_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal userState As Object)
        ' InvokeAsync calls back the delegate held in this field when the request ends. Building
        ' it only while the field is Nothing keeps a single delegate per proxy instance, however
        ' many calls are started.
        If (Me.fensavo_get_cat_overviewOperationCompleted Is Nothing) Then
            Me.fensavo_get_cat_overviewOperationCompleted = AddressOf Me.Onfensavo_get_cat_overviewOperationCompleted
        End If
        ' Only three values are sent here: company id, key and category, in that order.
        ' InvokeAsync returns at once. userState is carried unchanged to the Completed event,
        ' where it lets the caller match this request, and it is also the key CancelAsync uses.
        Me.InvokeAsync("fensavo_get_cat_overview", New Object() {company_id, company_key, category}, Me.fensavo_get_cat_overviewOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs once for each InvokeAsync call when it ends, whether it succeeded, failed or was
    ''' cancelled. It runs through the synchronization context captured at the start, so in a
    ''' Windows Forms app the event fires on the UI thread.
    ''' </summary>
    Private Sub Onfensavo_get_cat_overviewOperationCompleted(ByVal arg As Object)
        ' The event's hidden backing field is Nothing when no handler is attached. In that case
        ' the result, including any error, is dropped without building args, so a call that
        ' finishes with no subscriber fails silently.
        If (Not (Me.fensavo_get_cat_overviewCompletedEvent) Is Nothing) Then
            ' arg is always the InvokeCompletedEventArgs the base class built for this request, so
            ' the cast matches what InvokeAsync hands to the delegate.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled travel with Results, which lets a handler tell a failed or
            ' cancelled call apart from one that returned an empty data set.
            RaiseEvent fensavo_get_cat_overviewCompleted(Me, New fensavo_get_cat_overviewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_cat_overview_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_cat_overview_3_0(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal machine_id As String) As System.Data.DataSet
        ' Invoke blocks until the response arrives and sends the four values in array order as the
        ' wrapped request's children. A SOAP fault comes back as a SoapException and a transport
        ' failure as a WebException, both thrown here rather than returned.
        Dim results() As Object = Me.Invoke("fensavo_get_cat_overview_3_0", New Object() {company_id, company_key, category, machine_id})
        ' results(0) is the deserialised return value. If the service returns no data set this
        ' gives Nothing, so callers should check before touching Tables.
        Return CType(results(0),System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_get_cat_overview_3_0(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' This does not block. Pass the returned IAsyncResult to Endfensavo_get_cat_overview_3_0
        ' to get the data set and see any error.
        Return Me.BeginInvoke("fensavo_get_cat_overview_3_0", New Object() {company_id, company_key, category, machine_id}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_get_cat_overview_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' If the request is still running, EndInvoke blocks the calling thread until it ends. A
        ' failure recorded during the request is rethrown here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The single return value sits at index 0, just as in the blocking form.
        Return CType(results(0),System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_get_cat_overview_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal machine_id As String)
        ' This short overload passes Nothing as userState. Calls made through it cannot be told
        ' apart in the Completed handler, and none of them can be cancelled individually.
        Me.fensavo_get_cat_overview_3_0Async(company_id, company_key, category, machine_id, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_get_cat_overview_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal machine_id As String, ByVal userState As Object)
        ' Uses its own delegate field, separate from the one for the plain cat overview operation,
        ' so each operation's completions reach only its own handler.
        If (Me.fensavo_get_cat_overview_3_0OperationCompleted Is Nothing) Then
            Me.fensavo_get_cat_overview_3_0OperationCompleted = AddressOf Me.Onfensavo_get_cat_overview_3_0OperationCompleted
        End If
        ' machine_id goes fourth, after category, in the same order as the blocking _3_0 method.
        ' The base class finds the SOAP metadata by this method name, so the string must match
        ' that method exactly.
        Me.InvokeAsync("fensavo_get_cat_overview_3_0", New Object() {company_id, company_key, category, machine_id}, Me.fensavo_get_cat_overview_3_0OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Each operation has its own handler and event, so a subscriber to the _3_0 event never sees
    ''' completions from the plain or _15_2_0 calls, even though their arguments look alike.
    ''' </summary>
    Private Sub Onfensavo_get_cat_overview_3_0OperationCompleted(ByVal arg As Object)
        ' With no subscriber, the completed _3_0 call is discarded, including any error it
        ' carried.
        If (Not (Me.fensavo_get_cat_overview_3_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState comes back exactly as it was passed to the Async overload, or Nothing when
            ' the four-value overload was used.
            RaiseEvent fensavo_get_cat_overview_3_0Completed(Me, New fensavo_get_cat_overview_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_cat_overview_15_2_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_cat_overview_15_2_0(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal machine_id As String) As System.Data.DataSet
        ' Takes the same four values as _3_0, but the SOAPAction header comes from this method's
        ' attribute, so the service routes the request to a distinct operation.
        Dim results() As Object = Me.Invoke("fensavo_get_cat_overview_15_2_0", New Object() {company_id, company_key, category, machine_id})
        ' A reply with no data set yields Nothing rather than an exception.
        Return CType(results(0),System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_get_cat_overview_15_2_0(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returns an IAsyncResult at once. If callback is not Nothing, it runs on a background
        ' thread when the response arrives, not on the caller's synchronization context.
        ' asyncState is exposed to it as IAsyncResult.AsyncState.
        Return Me.BeginInvoke("fensavo_get_cat_overview_15_2_0", New Object() {company_id, company_key, category, machine_id}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_get_cat_overview_15_2_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Errors from the request surface only here, not in the callback itself. A callback that
        ' skips this call never learns whether the request failed.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_get_cat_overview_15_2_0Async(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal machine_id As String)
        ' Forwards with Nothing as userState, which is only safe to rely on when at most one
        ' _15_2_0 call needs to be distinguished at a time.
        Me.fensavo_get_cat_overview_15_2_0Async(company_id, company_key, category, machine_id, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_get_cat_overview_15_2_0Async(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal machine_id As String, ByVal userState As Object)
        ' The delegate field for _15_2_0 is filled once and then reused by both overloads.
        If (Me.fensavo_get_cat_overview_15_2_0OperationCompleted Is Nothing) Then
            Me.fensavo_get_cat_overview_15_2_0OperationCompleted = AddressOf Me.Onfensavo_get_cat_overview_15_2_0OperationCompleted
        End If
        ' The fourth value is machine_id here, unlike the _2_5 operation, whose fourth value is
        ' sites. Swapping the two arrays would send the right strings under the wrong element
        ' names.
        Me.InvokeAsync("fensavo_get_cat_overview_15_2_0", New Object() {company_id, company_key, category, machine_id}, Me.fensavo_get_cat_overview_15_2_0OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raised through this handler only, so subscribers to the zone or _3_0 events are unaffected
    ''' by _15_2_0 completions.
    ''' </summary>
    Private Sub Onfensavo_get_cat_overview_15_2_0OperationCompleted(ByVal arg As Object)
        ' No attached handler means the outcome is discarded here.
        If (Not (Me.fensavo_get_cat_overview_15_2_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The operation-specific args object gets the raw Results array. Index 0 holds the
            ' data set when the call succeeded.
            RaiseEvent fensavo_get_cat_overview_15_2_0Completed(Me, New fensavo_get_cat_overview_15_2_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_cat_overview_2_5", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_cat_overview_2_5(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal sites As String) As System.Data.DataSet
        ' sites is passed as one string. Whatever list format the service expects must be built by
        ' the caller, since nothing here splits or checks it.
        Dim results() As Object = Me.Invoke("fensavo_get_cat_overview_2_5", New Object() {company_id, company_key, category, sites})
        ' The cast is the only conversion applied. An empty or missing result passes through as
        ' Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_get_cat_overview_2_5(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal sites As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' callback and asyncState are not sent to the service. They stay local and come back
        ' through the IAsyncResult.
        Return Me.BeginInvoke("fensavo_get_cat_overview_2_5", New Object() {company_id, company_key, category, sites}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_get_cat_overview_2_5(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Give this the IAsyncResult from Beginfensavo_get_cat_overview_2_5. If the result belongs
        ' to a different operation, the response would be read with the wrong metadata.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' On success the data set is the first and only result element.
        Return CType(results(0),System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_get_cat_overview_2_5Async(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal sites As String)
        ' Omitting userState here means the Completed event reports UserState as Nothing.
        Me.fensavo_get_cat_overview_2_5Async(company_id, company_key, category, sites, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_get_cat_overview_2_5Async(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal sites As String, ByVal userState As Object)
        ' The callback is made on first use and then reused for every
        ' fensavo_get_cat_overview_2_5Async call.
        If (Me.fensavo_get_cat_overview_2_5OperationCompleted Is Nothing) Then
            ' AddressOf binds the handler to this instance, so the event is raised on the same
            ' proxy that started the call.
            Me.fensavo_get_cat_overview_2_5OperationCompleted = AddressOf Me.Onfensavo_get_cat_overview_2_5OperationCompleted
        End If
        ' Four values in order: company id, key, category, sites. The array length and order must
        ' stay in step with the blocking _2_5 method's parameters.
        Me.InvokeAsync("fensavo_get_cat_overview_2_5", New Object() {company_id, company_key, category, sites}, Me.fensavo_get_cat_overview_2_5OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Packs the outcome of each _2_5 Async call into its own args type before raising the event.
    ''' </summary>
    Private Sub Onfensavo_get_cat_overview_2_5OperationCompleted(ByVal arg As Object)
        ' Skips all work when no handler is listening, so an unobserved failure raises no
        ' exception.
        If (Not (Me.fensavo_get_cat_overview_2_5CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is True only when the call was cancelled through CancelAsync with this
            ' call's userState.
            RaiseEvent fensavo_get_cat_overview_2_5Completed(Me, New fensavo_get_cat_overview_2_5CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_cat_overview_client_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_cat_overview_client_3_0(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal sites As String, ByVal who As String) As System.Data.DataSet
        ' Five values go out: company id, key, category, sites and who, with who last at index 4.
        Dim results() As Object = Me.Invoke("fensavo_get_cat_overview_client_3_0", New Object() {company_id, company_key, category, sites, who})
        ' Returns Nothing if the service's reply contains no data set.
        Return CType(results(0),System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_get_cat_overview_client_3_0(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal sites As String, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The two trailing arguments are not part of the request array. Only the five service
        ' values are sent.
        Return Me.BeginInvoke("fensavo_get_cat_overview_client_3_0", New Object() {company_id, company_key, category, sites, who}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_get_cat_overview_client_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until the client_3_0 request finishes, then rethrows any error it hit.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Index 0 carries the data set, the same as in the blocking method.
        Return CType(results(0),System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_get_cat_overview_client_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal sites As String, ByVal who As String)
        ' Adds Nothing as the sixth argument so the full overload can be reused unchanged.
        Me.fensavo_get_cat_overview_client_3_0Async(company_id, company_key, category, sites, who, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_get_cat_overview_client_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal sites As String, ByVal who As String, ByVal userState As Object)
        ' Shares no state with the _O and _O_2 variants. Each has its own delegate field.
        If (Me.fensavo_get_cat_overview_client_3_0OperationCompleted Is Nothing) Then
            Me.fensavo_get_cat_overview_client_3_0OperationCompleted = AddressOf Me.Onfensavo_get_cat_overview_client_3_0OperationCompleted
        End If
        ' who stays fifth, after sites. Moving it would bind the value to a different element of
        ' the wrapped request.
        Me.InvokeAsync("fensavo_get_cat_overview_client_3_0", New Object() {company_id, company_key, category, sites, who}, Me.fensavo_get_cat_overview_client_3_0OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Handles only client_3_0 completions. The _O variant with identical parameters has its own
    ''' handler below.
    ''' </summary>
    Private Sub Onfensavo_get_cat_overview_client_3_0OperationCompleted(ByVal arg As Object)
        ' If no handler is subscribed, the result is dropped.
        If (Not (Me.fensavo_get_cat_overview_client_3_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error is set instead of a usable result when the request failed.
            RaiseEvent fensavo_get_cat_overview_client_3_0Completed(Me, New fensavo_get_cat_overview_client_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_cat_overview_client_3_0_O", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_cat_overview_client_3_0_O(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal sites As String, ByVal who As String) As System.Data.DataSet
        ' This takes the same values as fensavo_get_cat_overview_client_3_0 but calls the separate
        ' _O operation. Changing only this string would silently send the request to the other
        ' operation.
        Dim results() As Object = Me.Invoke("fensavo_get_cat_overview_client_3_0_O", New Object() {company_id, company_key, category, sites, who})
        ' The reply is cast the same way as in every other operation here. Nothing comes back if
        ' the service sends no data set.
        Return CType(results(0),System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_get_cat_overview_client_3_0_O(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal sites As String, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returns without waiting. Pair it with Endfensavo_get_cat_overview_client_3_0_O, not with
        ' the client_3_0 End method, even though the parameters match.
        Return Me.BeginInvoke("fensavo_get_cat_overview_client_3_0_O", New Object() {company_id, company_key, category, sites, who}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_get_cat_overview_client_3_0_O(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Errors from the _O request are thrown here when the result is collected.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The first element holds the returned data set.
        Return CType(results(0),System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_get_cat_overview_client_3_0_OAsync(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal sites As String, ByVal who As String)
        ' Supplies Nothing as userState for the _O call.
        Me.fensavo_get_cat_overview_client_3_0_OAsync(company_id, company_key, category, sites, who, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_get_cat_overview_client_3_0_OAsync(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal sites As String, ByVal who As String, ByVal userState As Object)
        ' The delegate for _O lives in its own field, separate from the one for client_3_0.
        If (Me.fensavo_get_cat_overview_client_3_0_OOperationCompleted Is Nothing) Then
            Me.fensavo_get_cat_overview_client_3_0_OOperationCompleted = AddressOf Me.Onfensavo_get_cat_overview_client_3_0_OOperationCompleted
        End If
        ' Same five values in the same order as client_3_0, but under the _O operation name.
        Me.InvokeAsync("fensavo_get_cat_overview_client_3_0_O", New Object() {company_id, company_key, category, sites, who}, Me.fensavo_get_cat_overview_client_3_0_OOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises only the _O Completed event.
    ''' </summary>
    Private Sub Onfensavo_get_cat_overview_client_3_0_OOperationCompleted(ByVal arg As Object)
        ' An _O result with no listener is discarded.
        If (Not (Me.fensavo_get_cat_overview_client_3_0_OCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState is handed back so overlapping _O calls can be told apart.
            RaiseEvent fensavo_get_cat_overview_client_3_0_OCompleted(Me, New fensavo_get_cat_overview_client_3_0_OCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_cat_overview_client_3_0_O_2", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_cat_overview_client_3_0_O_2(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal sites As String, ByVal who As String, ByVal strType As String) As System.Data.DataSet
        ' Six values: the five of the _O operation plus strType, which comes last at index 5.
        Dim results() As Object = Me.Invoke("fensavo_get_cat_overview_client_3_0_O_2", New Object() {company_id, company_key, category, sites, who, strType})
        ' Nothing results when the reply has no data set.
        Return CType(results(0),System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_get_cat_overview_client_3_0_O_2(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal sites As String, ByVal who As String, ByVal strType As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' strType sits between who and the local callback arguments. Only the first six arguments
        ' are sent.
        Return Me.BeginInvoke("fensavo_get_cat_overview_client_3_0_O_2", New Object() {company_id, company_key, category, sites, who, strType}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_get_cat_overview_client_3_0_O_2(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for the _O_2 call if needed, and rethrows its failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the single data set result.
        Return CType(results(0),System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_get_cat_overview_client_3_0_O_2Async(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal sites As String, ByVal who As String, ByVal strType As String)
        ' Seventh argument Nothing fills the userState slot of the full overload.
        Me.fensavo_get_cat_overview_client_3_0_O_2Async(company_id, company_key, category, sites, who, strType, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_get_cat_overview_client_3_0_O_2Async(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal sites As String, ByVal who As String, ByVal strType As String, ByVal userState As Object)
        ' One delegate per proxy serves every _O_2 Async call.
        If (Me.fensavo_get_cat_overview_client_3_0_O_2OperationCompleted Is Nothing) Then
            Me.fensavo_get_cat_overview_client_3_0_O_2OperationCompleted = AddressOf Me.Onfensavo_get_cat_overview_client_3_0_O_2OperationCompleted
        End If
        ' The array has six entries ending with strType. It must stay the same length and order as
        ' the blocking _O_2 parameters.
        Me.InvokeAsync("fensavo_get_cat_overview_client_3_0_O_2", New Object() {company_id, company_key, category, sites, who, strType}, Me.fensavo_get_cat_overview_client_3_0_O_2OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Routes _O_2 completions to their own event only.
    ''' </summary>
    Private Sub Onfensavo_get_cat_overview_client_3_0_O_2OperationCompleted(ByVal arg As Object)
        ' Skips work when nothing is subscribed.
        If (Not (Me.fensavo_get_cat_overview_client_3_0_O_2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through unchanged.
            RaiseEvent fensavo_get_cat_overview_client_3_0_O_2Completed(Me, New fensavo_get_cat_overview_client_3_0_O_2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_overview_client_3_0_Q", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_overview_client_3_0_Q(ByVal company_id As String, ByVal company_key As String, ByVal sites As String, ByVal who As String, ByVal strTime_span As String, ByVal strCriteria As String, ByVal strCriteria_value As String) As System.Data.DataSet
        ' Seven values and no category: company id, key, sites, who, strTime_span, strCriteria and
        ' strCriteria_value, at indices 0 to 6. The strings are sent exactly as given.
        Dim results() As Object = Me.Invoke("fensavo_get_overview_client_3_0_Q", New Object() {company_id, company_key, sites, who, strTime_span, strCriteria, strCriteria_value})
        ' As with the other operations, the first element is the data set or Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_get_overview_client_3_0_Q(ByVal company_id As String, ByVal company_key As String, ByVal sites As String, ByVal who As String, ByVal strTime_span As String, ByVal strCriteria As String, ByVal strCriteria_value As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Only the seven service values go into the array. callback and asyncState stay on the
        ' client.
        Return Me.BeginInvoke("fensavo_get_overview_client_3_0_Q", New Object() {company_id, company_key, sites, who, strTime_span, strCriteria, strCriteria_value}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_get_overview_client_3_0_Q(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Call this once for each Beginfensavo_get_overview_client_3_0_Q call. It is where that
        ' call's errors are thrown.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' A reply without a data set yields Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_get_overview_client_3_0_QAsync(ByVal company_id As String, ByVal company_key As String, ByVal sites As String, ByVal who As String, ByVal strTime_span As String, ByVal strCriteria As String, ByVal strCriteria_value As String)
        ' The eighth argument, Nothing, becomes the userState of the full overload.
        Me.fensavo_get_overview_client_3_0_QAsync(company_id, company_key, sites, who, strTime_span, strCriteria, strCriteria_value, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_get_overview_client_3_0_QAsync(ByVal company_id As String, ByVal company_key As String, ByVal sites As String, ByVal who As String, ByVal strTime_span As String, ByVal strCriteria As String, ByVal strCriteria_value As String, ByVal userState As Object)
        ' The Q delegate field is separate from all the cat overview fields.
        If (Me.fensavo_get_overview_client_3_0_QOperationCompleted Is Nothing) Then
            Me.fensavo_get_overview_client_3_0_QOperationCompleted = AddressOf Me.Onfensavo_get_overview_client_3_0_QOperationCompleted
        End If
        ' strCriteria and strCriteria_value are sent as two separate, adjacent values. Keep them
        ' in this order after strTime_span.
        Me.InvokeAsync("fensavo_get_overview_client_3_0_Q", New Object() {company_id, company_key, sites, who, strTime_span, strCriteria, strCriteria_value}, Me.fensavo_get_overview_client_3_0_QOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Handles only the Q operation's completion.
    ''' </summary>
    Private Sub Onfensavo_get_overview_client_3_0_QOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the Q outcome, including any error, is discarded.
        If (Not (Me.fensavo_get_overview_client_3_0_QCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers get the same UserState that was passed to the Async call.
            RaiseEvent fensavo_get_overview_client_3_0_QCompleted(Me, New fensavo_get_overview_client_3_0_QCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_zone_overview", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_zone_overview(ByVal company_id As String, ByVal company_key As String, ByVal zone As String) As System.Data.DataSet
        ' Three values: company id, key and zone. zone takes the slot that category has in the cat
        ' overview operations.
        Dim results() As Object = Me.Invoke("fensavo_get_zone_overview", New Object() {company_id, company_key, zone})
        ' Returns Nothing when the service sends no data set.
        Return CType(results(0),System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_get_zone_overview(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returns immediately. Collect the result with Endfensavo_get_zone_overview.
        Return Me.BeginInvoke("fensavo_get_zone_overview", New Object() {company_id, company_key, zone}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_get_zone_overview(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until the zone request ends, and rethrows any error it recorded.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The single data set is at index 0.
        Return CType(results(0),System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_get_zone_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal zone As String)
        ' Uses Nothing as userState, so the zone Completed event cannot identify which call it
        ' reports.
        Me.fensavo_get_zone_overviewAsync(company_id, company_key, zone, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_get_zone_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal userState As Object)
        ' The zone delegate is created on first use and kept for later calls.
        If (Me.fensavo_get_zone_overviewOperationCompleted Is Nothing) Then
            Me.fensavo_get_zone_overviewOperationCompleted = AddressOf Me.Onfensavo_get_zone_overviewOperationCompleted
        End If
        ' The three values go in the same order as the blocking zone method's parameters.
        Me.InvokeAsync("fensavo_get_zone_overview", New Object() {company_id, company_key, zone}, Me.fensavo_get_zone_overviewOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises only the zone Completed event.
    ''' </summary>
    Private Sub Onfensavo_get_zone_overviewOperationCompleted(ByVal arg As Object)
        ' Drops the result if nothing is subscribed.
        If (Not (Me.fensavo_get_zone_overviewCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The args carry Error when the zone call failed and Cancelled when it was cancelled.
            RaiseEvent fensavo_get_zone_overviewCompleted(Me, New fensavo_get_zone_overviewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_zone_overview_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_zone_overview_3_0(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal machine_id As String) As System.Data.DataSet
        ' This takes machine_id as the fourth value, like fensavo_get_cat_overview_3_0, but names
        ' the zone operation.
        Dim results() As Object = Me.Invoke("fensavo_get_zone_overview_3_0", New Object() {company_id, company_key, zone, machine_id})
        ' Nothing is returned when the reply holds no data set.
        Return CType(results(0),System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_get_zone_overview_3_0(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' machine_id is the fourth and last value sent.
        Return Me.BeginInvoke("fensavo_get_zone_overview_3_0", New Object() {company_id, company_key, zone, machine_id}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_get_zone_overview_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Call this once the zone _3_0 request is done, or to block until it is. Any failure is
        ' rethrown here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the data set at index 0.
        Return CType(results(0),System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_get_zone_overview_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal machine_id As String)
        ' Passes Nothing as userState for the zone _3_0 call.
        Me.fensavo_get_zone_overview_3_0Async(company_id, company_key, zone, machine_id, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_get_zone_overview_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal machine_id As String, ByVal userState As Object)
        ' Separate delegate field for zone _3_0, so its completions do not reach the cat overview
        ' _3_0 event.
        If (Me.fensavo_get_zone_overview_3_0OperationCompleted Is Nothing) Then
            Me.fensavo_get_zone_overview_3_0OperationCompleted = AddressOf Me.Onfensavo_get_zone_overview_3_0OperationCompleted
        End If
        ' zone is third and machine_id fourth. This order must match the blocking zone _3_0
        ' method.
        Me.InvokeAsync("fensavo_get_zone_overview_3_0", New Object() {company_id, company_key, zone, machine_id}, Me.fensavo_get_zone_overview_3_0OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Only the zone _3_0 Completed event is raised from here.
    ''' </summary>
    Private Sub Onfensavo_get_zone_overview_3_0OperationCompleted(ByVal arg As Object)
        ' Drops the outcome when nothing is listening.
        If (Not (Me.fensavo_get_zone_overview_3_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState pass through without change.
            RaiseEvent fensavo_get_zone_overview_3_0Completed(Me, New fensavo_get_zone_overview_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_zone_overview_15_2_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_zone_overview_15_2_0(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal machine_id As String) As System.Data.DataSet
        ' The _15_2_0 suffix must match the attribute's action above. It names an operation
        ' separate from fensavo_get_zone_overview_3_0 even though the parameters are the same.
        Dim results() As Object = Me.Invoke("fensavo_get_zone_overview_15_2_0", New Object() {company_id, company_key, zone, machine_id})
        ' As elsewhere, a missing data set comes back as Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_get_zone_overview_15_2_0(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Routed by the _15_2_0 action, not by the zone _3_0 one, even though the values are
        ' identical.
        Return Me.BeginInvoke("fensavo_get_zone_overview_15_2_0", New Object() {company_id, company_key, zone, machine_id}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_get_zone_overview_15_2_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until the zone _15_2_0 request ends and rethrows any error it raised.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The data set is the sole result element.
        Return CType(results(0),System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_get_zone_overview_15_2_0Async(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal machine_id As String)
        ' userState is Nothing for calls made through this overload.
        Me.fensavo_get_zone_overview_15_2_0Async(company_id, company_key, zone, machine_id, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_get_zone_overview_15_2_0Async(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal machine_id As String, ByVal userState As Object)
        ' The zone _15_2_0 delegate is built once per proxy instance.
        If (Me.fensavo_get_zone_overview_15_2_0OperationCompleted Is Nothing) Then
            Me.fensavo_get_zone_overview_15_2_0OperationCompleted = AddressOf Me.Onfensavo_get_zone_overview_15_2_0OperationCompleted
        End If
        ' The four values keep the same order as the blocking zone _15_2_0 method: company id,
        ' key, zone, machine_id.
        Me.InvokeAsync("fensavo_get_zone_overview_15_2_0", New Object() {company_id, company_key, zone, machine_id}, Me.fensavo_get_zone_overview_15_2_0OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Handles only zone _15_2_0 completions.
    ''' </summary>
    Private Sub Onfensavo_get_zone_overview_15_2_0OperationCompleted(ByVal arg As Object)
        ' When no handler is attached, the result and any error are discarded.
        If (Not (Me.fensavo_get_zone_overview_15_2_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The last handler follows the same pattern as the rest: the outcome is wrapped in
            ' this operation's args type and the matching event is raised.
            RaiseEvent fensavo_get_zone_overview_15_2_0Completed(Me, New fensavo_get_zone_overview_15_2_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

End Class

End Namespace
