' Calls remote statistics operations of a SOAP service and returns each result as a DataSet, as
' part of the Service1 client class built on SoapHttpClientProtocol. Each operation appears in up
' to four forms: a synchronous method carrying the SOAP attribute, a Begin/End pair, Async
' overloads that report through a Completed event, and a private handler that raises that event.
' The synchronous, Begin and Async forms all pack their arguments into an Object array in the
' synchronous method's parameter order, along with the operation name the base class uses to find
' the message layout. The reply's element 0 is cast to DataSet. A Begin call must be followed by
' End with the same IAsyncResult, while the Async path keeps one cached completion delegate per
' operation in a field of this class.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Returns without waiting for the reply. The DataSet or any error is only available by passing
    ''' the returned IAsyncResult to Endfensavo_get_statistics_zone_eff. If callback is given, it
    ''' runs when the request completes, and asyncState comes back as the AsyncState of the result.
    ''' </summary>
    Public Function Beginfensavo_get_statistics_zone_eff(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal zone As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The name must equal the synchronous method that carries the SOAP attribute, because the
        ' message layout is read from that method. The array keeps that method's order, with
        ' choice before zone.
        Return Me.BeginInvoke("fensavo_get_statistics_zone_eff", New Object() {company_id, company_key, choice, zone, start_date, stop_date}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Pass only the IAsyncResult returned by the matching Begin call. EndInvoke throws here any
    ''' SOAP fault or transport error raised during the request.
    ''' </summary>
    Public Function Endfensavo_get_statistics_zone_eff(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' If the request is still running, EndInvoke waits for it to finish before returning the
        ' deserialized reply values.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Element 0 is read under the return type of the synchronous zone method, so the value
        ' here is expected to be a DataSet or Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Results come back only through the fensavo_get_statistics_zone_effCompleted event. This Sub
    ''' itself returns nothing and does not wait.
    ''' </summary>
    Public Overloads Sub fensavo_get_statistics_zone_effAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal zone As String, ByVal start_date As Date, ByVal stop_date As Date)
        ' Passing Nothing as userState lets several calls run at once, but none of them can later
        ' be singled out with CancelAsync.
        Me.fensavo_get_statistics_zone_effAsync(company_id, company_key, choice, zone, start_date, stop_date, Nothing)
    End Sub

    ''' <summary>
    ''' Returns at once. Failures of the request itself arrive in the event's Error rather than
    ''' being thrown here, though InvokeAsync can still throw while starting, as with a duplicate
    ''' userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_statistics_zone_effAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal zone As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
        ' The completion delegate is built on first use and kept in the field, so later calls
        ' reuse the same instance.
        If (Me.fensavo_get_statistics_zone_effOperationCompleted Is Nothing) Then
            ' The If above takes no lock, so two threads starting the first call together may each
            ' assign a delegate. Both point to the same handler, so whichever one remains behaves
            ' the same.
            Me.fensavo_get_statistics_zone_effOperationCompleted = AddressOf Me.Onfensavo_get_statistics_zone_effOperationCompleted
        End If
        ' A userState other than Nothing must not equal one still pending on this instance, or
        ' InvokeAsync throws. The same value can be given to CancelAsync to cancel just this call.
        Me.InvokeAsync("fensavo_get_statistics_zone_eff", New Object() {company_id, company_key, choice, zone, start_date, stop_date}, Me.fensavo_get_statistics_zone_effOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' The base class calls this once for each InvokeAsync made through the Async overloads above,
    ''' with arg holding that call's outcome.
    ''' </summary>
    Private Sub Onfensavo_get_statistics_zone_effOperationCompleted(ByVal arg As Object)
        ' With no subscriber the outcome is dropped, including any Error. A failed call started
        ' through the Async method reports nothing unless this event is handled.
        If (Not (Me.fensavo_get_statistics_zone_effCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands its callback an InvokeCompletedEventArgs, which is why arg can be
            ' cast directly.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event is raised through the synchronization context captured when InvokeAsync
            ' started, so a call begun on a UI thread completes on that thread. Results, Error,
            ' Cancelled and UserState are passed on unchanged.
            RaiseEvent fensavo_get_statistics_zone_effCompleted(Me, New fensavo_get_statistics_zone_effCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The first argument is the SOAPAction header, and the two namespaces name the wrapped request
    ''' and response elements. All three must match the service exactly, or the call will not be
    ''' routed or its reply will not be read.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_statistics_category_eff", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_statistics_category_eff(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal category As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
        ' Invoke looks up this method by the name given and matches the array to its parameters by
        ' position. The string must equal the method name, and the values must stay in the
        ' declared order.
        Dim results() As Object = Me.Invoke("fensavo_get_statistics_category_eff", New Object() {company_id, company_key, choice, category, start_date, stop_date})
        ' The wrapped response carries a single return value at index 0. If the reply holds none,
        ' CType of Nothing gives Nothing rather than an empty DataSet, so callers should test for
        ' it.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' A callback given here should pass its IAsyncResult to
    ''' Endfensavo_get_statistics_category_eff, which is the only way to collect the DataSet or the
    ''' exception.
    ''' </summary>
    Public Function Beginfensavo_get_statistics_category_eff(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal category As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' start_date and stop_date are serialized as xsd:dateTime, and each value's Kind decides
        ' whether a local offset, Z, or no zone is written. The same instant can therefore reach
        ' the service differently depending on how the caller built the Date.
        Return Me.BeginInvoke("fensavo_get_statistics_category_eff", New Object() {company_id, company_key, choice, category, start_date, stop_date}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Pairs with Beginfensavo_get_statistics_category_eff. The IAsyncResult carries the state of
    ''' that one request.
    ''' </summary>
    Public Function Endfensavo_get_statistics_category_eff(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' If the request has not completed, this blocks until the reply is in. It then throws any
        ' SOAP fault or transport error here rather than in the callback.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards to the overload below with no userState, so a handler cannot match a completion to
    ''' the call that started it by UserState.
    ''' </summary>
    Public Overloads Sub fensavo_get_statistics_category_effAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal category As String, ByVal start_date As Date, ByVal stop_date As Date)
        Me.fensavo_get_statistics_category_effAsync(company_id, company_key, choice, category, start_date, stop_date, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_statistics_category_effAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal category As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
        ' Uses the same lazy setup as the zone operation but with this operation's own field, so
        ' the two never share a handler.
        If (Me.fensavo_get_statistics_category_effOperationCompleted Is Nothing) Then
            Me.fensavo_get_statistics_category_effOperationCompleted = AddressOf Me.Onfensavo_get_statistics_category_effOperationCompleted
        End If
        ' Example: choice 2 and category "A" give the array {company_id, company_key, 2, "A",
        ' start_date, stop_date}. Element 2 becomes the choice element and element 3 the category
        ' element, matched by position to the synchronous method's parameters.
        Me.InvokeAsync("fensavo_get_statistics_category_eff", New Object() {company_id, company_key, choice, category, start_date, stop_date}, Me.fensavo_get_statistics_category_effOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Mirrors the zone handler: it does nothing unless
    ''' fensavo_get_statistics_category_effCompleted has a subscriber.
    ''' </summary>
    Private Sub Onfensavo_get_statistics_category_effOperationCompleted(ByVal arg As Object)
        ' Is binds tighter than Not, so the test reads Not (field Is Nothing). The field is the
        ' hidden backing field VB creates for the event, and it stays Nothing while no handler is
        ' attached.
        If (Not (Me.fensavo_get_statistics_category_effCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are passed through as received, so a handler should check both
            ' before reading the result.
            RaiseEvent fensavo_get_statistics_category_effCompleted(Me, New fensavo_get_statistics_category_effCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The parameter name intervall is sent as an element name and must keep this spelling to match
    ''' the service.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_statistics_department", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_statistics_department(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal choice As Integer, ByVal intervall As Integer) As System.Data.DataSet
        ' The department and my_machines calls send the text filter before choice and intervall,
        ' while zone and category send choice first. Each array follows its own method's declared
        ' order, so copying one array into another method would shift the values.
        Dim results() As Object = Me.Invoke("fensavo_get_statistics_department", New Object() {company_id, company_key, department, choice, intervall})
        ' For this operation, index 0 is the only element the wrapped response yields, because the
        ' method declares no ByRef parameters.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Sends the same five values in the same order as the synchronous department method. callback
    ''' and asyncState are not part of the message.
    ''' </summary>
    Public Function Beginfensavo_get_statistics_department(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_statistics_department", New Object() {company_id, company_key, department, choice, intervall}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Collects the reply of a call started by Beginfensavo_get_statistics_department. Until this
    ''' is called, the request's outcome is held inside the IAsyncResult.
    ''' </summary>
    Public Function Endfensavo_get_statistics_department(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' An empty DataSet from the service and Nothing are different outcomes, and only the first
        ' has a Tables collection to read.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Example: fensavo_get_statistics_departmentAsync(id, key, "D1", 1, 7) is the same as passing
    ''' Nothing as a sixth argument to the overload below.
    ''' </summary>
    Public Overloads Sub fensavo_get_statistics_departmentAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal choice As Integer, ByVal intervall As Integer)
        Me.fensavo_get_statistics_departmentAsync(company_id, company_key, department, choice, intervall, Nothing)
    End Sub

    ''' <summary>
    ''' Starts the department call without blocking. The outcome reaches
    ''' fensavo_get_statistics_departmentCompleted through the handler cached in the field below.
    ''' </summary>
    Public Overloads Sub fensavo_get_statistics_departmentAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal userState As Object)
        ' On first use on this instance, this assigns the field. After that the If is false and
        ' the stored delegate is reused.
        If (Me.fensavo_get_statistics_departmentOperationCompleted Is Nothing) Then
            Me.fensavo_get_statistics_departmentOperationCompleted = AddressOf Me.Onfensavo_get_statistics_departmentOperationCompleted
        End If
        ' Each operation has its own cached delegate and its own Completed event, so handlers for
        ' one operation never receive completions of another.
        Me.InvokeAsync("fensavo_get_statistics_department", New Object() {company_id, company_key, department, choice, intervall}, Me.fensavo_get_statistics_departmentOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Uses the same dispatch as the other completion handlers: if nothing is subscribed, no event
    ''' is raised and the outcome is lost.
    ''' </summary>
    Private Sub Onfensavo_get_statistics_departmentOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_statistics_departmentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState is passed on so a handler can tell which of several pending department
            ' calls finished, provided each call was started with its own state object.
            RaiseEvent fensavo_get_statistics_departmentCompleted(Me, New fensavo_get_statistics_departmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The _3_0_R, _3_0_I and _3_0_J operations take the same parameters in the same order as
    ''' fensavo_get_statistics_department. They differ only in operation name and SOAPAction, so
    ''' each reaches a separate service operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_statistics_department_3_0_R", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_statistics_department_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal choice As Integer, ByVal intervall As Integer) As System.Data.DataSet
        ' The operation name here selects the _3_0_R method and its attribute. Passing the plain
        ' department name instead would send the request to that other operation.
        Dim results() As Object = Me.Invoke("fensavo_get_statistics_department_3_0_R", New Object() {company_id, company_key, department, choice, intervall})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form of the _3_0_R call. Its result must be read with
    ''' Endfensavo_get_statistics_department_3_0_R.
    ''' </summary>
    Public Function Beginfensavo_get_statistics_department_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_statistics_department_3_0_R", New Object() {company_id, company_key, department, choice, intervall}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_statistics_department_3_0_R(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Shorthand for the six-argument _3_0_R overload with no userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_statistics_department_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal choice As Integer, ByVal intervall As Integer)
        Me.fensavo_get_statistics_department_3_0_RAsync(company_id, company_key, department, choice, intervall, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based _3_0_R call, reported through fensavo_get_statistics_department_3_0_RCompleted.
    ''' </summary>
    Public Overloads Sub fensavo_get_statistics_department_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal userState As Object)
        If (Me.fensavo_get_statistics_department_3_0_ROperationCompleted Is Nothing) Then
            Me.fensavo_get_statistics_department_3_0_ROperationCompleted = AddressOf Me.Onfensavo_get_statistics_department_3_0_ROperationCompleted
        End If
        ' The name string picks the synchronous _3_0_R method, whose attribute supplies a
        ' SOAPAction ending in the same name.
        Me.InvokeAsync("fensavo_get_statistics_department_3_0_R", New Object() {company_id, company_key, department, choice, intervall}, Me.fensavo_get_statistics_department_3_0_ROperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Forwards _3_0_R completions only. If nothing is subscribed, the result and any Error are
    ''' discarded.
    ''' </summary>
    Private Sub Onfensavo_get_statistics_department_3_0_ROperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_statistics_department_3_0_RCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_statistics_department_3_0_RCompleted(Me, New fensavo_get_statistics_department_3_0_RCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Same parameter list as the _3_0_R operation. Only the operation name and SOAPAction change,
    ''' and both must stay in step with each other.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_statistics_department_3_0_I", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_statistics_department_3_0_I(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal choice As Integer, ByVal intervall As Integer) As System.Data.DataSet
        ' Only the operation name differs from the _3_0_R call. The array and its order are
        ' identical.
        Dim results() As Object = Me.Invoke("fensavo_get_statistics_department_3_0_I", New Object() {company_id, company_key, department, choice, intervall})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' asyncState travels untouched to the callback through the AsyncState of the returned
    ''' IAsyncResult.
    ''' </summary>
    Public Function Beginfensavo_get_statistics_department_3_0_I(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_statistics_department_3_0_I", New Object() {company_id, company_key, department, choice, intervall}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits for the _3_0_I reply if needed and throws its faults here.
    ''' </summary>
    Public Function Endfensavo_get_statistics_department_3_0_I(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Gives no userState, so this _3_0_I call can overlap with others of the same operation.
    ''' </summary>
    Public Overloads Sub fensavo_get_statistics_department_3_0_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal choice As Integer, ByVal intervall As Integer)
        Me.fensavo_get_statistics_department_3_0_IAsync(company_id, company_key, department, choice, intervall, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_statistics_department_3_0_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal userState As Object)
        If (Me.fensavo_get_statistics_department_3_0_IOperationCompleted Is Nothing) Then
            Me.fensavo_get_statistics_department_3_0_IOperationCompleted = AddressOf Me.Onfensavo_get_statistics_department_3_0_IOperationCompleted
        End If
        ' department stays in third place, before choice and intervall, exactly as in the
        ' synchronous _3_0_I signature.
        Me.InvokeAsync("fensavo_get_statistics_department_3_0_I", New Object() {company_id, company_key, department, choice, intervall}, Me.fensavo_get_statistics_department_3_0_IOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises fensavo_get_statistics_department_3_0_ICompleted only when a handler is attached.
    ''' </summary>
    Private Sub Onfensavo_get_statistics_department_3_0_IOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_statistics_department_3_0_ICompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_statistics_department_3_0_ICompleted(Me, New fensavo_get_statistics_department_3_0_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes the same parameter list as the _3_0_I operation. The method name, the string passed to
    ''' Invoke and the end of the SOAPAction all read _3_0_J and must change together.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_statistics_department_3_0_J", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_statistics_department_3_0_J(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal choice As Integer, ByVal intervall As Integer) As System.Data.DataSet
        ' Invoke blocks until the _3_0_J reply arrives or the instance's Timeout elapses, and it
        ' throws on a SOAP fault.
        Dim results() As Object = Me.Invoke("fensavo_get_statistics_department_3_0_J", New Object() {company_id, company_key, department, choice, intervall})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Starts the _3_0_J request without waiting. The reply is read by
    ''' Endfensavo_get_statistics_department_3_0_J.
    ''' </summary>
    Public Function Beginfensavo_get_statistics_department_3_0_J(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_statistics_department_3_0_J", New Object() {company_id, company_key, department, choice, intervall}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_statistics_department_3_0_J(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards to the six-argument _3_0_J overload with userState Nothing.
    ''' </summary>
    Public Overloads Sub fensavo_get_statistics_department_3_0_JAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal choice As Integer, ByVal intervall As Integer)
        Me.fensavo_get_statistics_department_3_0_JAsync(company_id, company_key, department, choice, intervall, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_statistics_department_3_0_JAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal userState As Object)
        If (Me.fensavo_get_statistics_department_3_0_JOperationCompleted Is Nothing) Then
            Me.fensavo_get_statistics_department_3_0_JOperationCompleted = AddressOf Me.Onfensavo_get_statistics_department_3_0_JOperationCompleted
        End If
        ' Example: department "D1", choice 1 and intervall 7 give {company_id, company_key, "D1",
        ' 1, 7}, so positions 2, 3 and 4 map to department, choice and intervall.
        Me.InvokeAsync("fensavo_get_statistics_department_3_0_J", New Object() {company_id, company_key, department, choice, intervall}, Me.fensavo_get_statistics_department_3_0_JOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for _3_0_J only. Each variant has its own handler, so their events stay
    ''' apart.
    ''' </summary>
    Private Sub Onfensavo_get_statistics_department_3_0_JOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_statistics_department_3_0_JCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_statistics_department_3_0_JCompleted(Me, New fensavo_get_statistics_department_3_0_JCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' who takes the place of department in the parameter order, so it goes third, ahead of choice
    ''' and intervall.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_statistics_my_machines", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_statistics_my_machines(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal choice As Integer, ByVal intervall As Integer) As System.Data.DataSet
        ' Sends who as the string given. Nothing on this side checks it for Nothing or empty text.
        Dim results() As Object = Me.Invoke("fensavo_get_statistics_my_machines", New Object() {company_id, company_key, who, choice, intervall})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form of my_machines, sending the same five values as the synchronous call.
    ''' </summary>
    Public Function Beginfensavo_get_statistics_my_machines(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_statistics_my_machines", New Object() {company_id, company_key, who, choice, intervall}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Collects the my_machines DataSet, or throws the error recorded for that request.
    ''' </summary>
    Public Function Endfensavo_get_statistics_my_machines(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Shorthand with no userState, so pending my_machines calls cannot be told apart by UserState.
    ''' </summary>
    Public Overloads Sub fensavo_get_statistics_my_machinesAsync(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal choice As Integer, ByVal intervall As Integer)
        Me.fensavo_get_statistics_my_machinesAsync(company_id, company_key, who, choice, intervall, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based my_machines call, reported through fensavo_get_statistics_my_machinesCompleted.
    ''' </summary>
    Public Overloads Sub fensavo_get_statistics_my_machinesAsync(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal userState As Object)
        If (Me.fensavo_get_statistics_my_machinesOperationCompleted Is Nothing) Then
            Me.fensavo_get_statistics_my_machinesOperationCompleted = AddressOf Me.Onfensavo_get_statistics_my_machinesOperationCompleted
        End If
        ' The field assigned just above is passed as the callback, so every my_machines Async call
        ' ends in the same private handler.
        Me.InvokeAsync("fensavo_get_statistics_my_machines", New Object() {company_id, company_key, who, choice, intervall}, Me.fensavo_get_statistics_my_machinesOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Turns the base class callback into the public my_machines event, or does nothing when no
    ''' handler is attached.
    ''' </summary>
    Private Sub Onfensavo_get_statistics_my_machinesOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_statistics_my_machinesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_statistics_my_machinesCompleted(Me, New fensavo_get_statistics_my_machinesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The my_machines _3_0_R, _3_0_I and _3_0_J operations share the parameters of
    ''' fensavo_get_statistics_my_machines. Only the operation name and SOAPAction set them apart.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_statistics_my_machines_3_0_R", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_statistics_my_machines_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal choice As Integer, ByVal intervall As Integer) As System.Data.DataSet
        ' The name string and the SOAPAction both end in my_machines_3_0_R, which routes the call
        ' to that operation rather than to plain my_machines.
        Dim results() As Object = Me.Invoke("fensavo_get_statistics_my_machines_3_0_R", New Object() {company_id, company_key, who, choice, intervall})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Starts the my_machines _3_0_R call. Finish it with
    ''' Endfensavo_get_statistics_my_machines_3_0_R.
    ''' </summary>
    Public Function Beginfensavo_get_statistics_my_machines_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_statistics_my_machines_3_0_R", New Object() {company_id, company_key, who, choice, intervall}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_statistics_my_machines_3_0_R(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Six-argument overload with userState Nothing.
    ''' </summary>
    Public Overloads Sub fensavo_get_statistics_my_machines_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal choice As Integer, ByVal intervall As Integer)
        Me.fensavo_get_statistics_my_machines_3_0_RAsync(company_id, company_key, who, choice, intervall, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_statistics_my_machines_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal userState As Object)
        If (Me.fensavo_get_statistics_my_machines_3_0_ROperationCompleted Is Nothing) Then
            Me.fensavo_get_statistics_my_machines_3_0_ROperationCompleted = AddressOf Me.Onfensavo_get_statistics_my_machines_3_0_ROperationCompleted
        End If
        ' who, choice and intervall keep positions 2, 3 and 4, matching the synchronous _3_0_R
        ' signature.
        Me.InvokeAsync("fensavo_get_statistics_my_machines_3_0_R", New Object() {company_id, company_key, who, choice, intervall}, Me.fensavo_get_statistics_my_machines_3_0_ROperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises fensavo_get_statistics_my_machines_3_0_RCompleted when a handler is attached.
    ''' </summary>
    Private Sub Onfensavo_get_statistics_my_machines_3_0_ROperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_statistics_my_machines_3_0_RCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_statistics_my_machines_3_0_RCompleted(Me, New fensavo_get_statistics_my_machines_3_0_RCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes the same parameters as my_machines _3_0_R. Only the name and the SOAPAction read
    ''' _3_0_I.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_statistics_my_machines_3_0_I", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_statistics_my_machines_3_0_I(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal choice As Integer, ByVal intervall As Integer) As System.Data.DataSet
        ' Blocks the caller until the _3_0_I reply or a fault arrives.
        Dim results() As Object = Me.Invoke("fensavo_get_statistics_my_machines_3_0_I", New Object() {company_id, company_key, who, choice, intervall})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_statistics_my_machines_3_0_I(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_statistics_my_machines_3_0_I", New Object() {company_id, company_key, who, choice, intervall}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns the reply of a Beginfensavo_get_statistics_my_machines_3_0_I call, or throws its
    ''' error.
    ''' </summary>
    Public Function Endfensavo_get_statistics_my_machines_3_0_I(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_statistics_my_machines_3_0_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal choice As Integer, ByVal intervall As Integer)
        Me.fensavo_get_statistics_my_machines_3_0_IAsync(company_id, company_key, who, choice, intervall, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based _3_0_I call with its own cached delegate.
    ''' </summary>
    Public Overloads Sub fensavo_get_statistics_my_machines_3_0_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal userState As Object)
        If (Me.fensavo_get_statistics_my_machines_3_0_IOperationCompleted Is Nothing) Then
            Me.fensavo_get_statistics_my_machines_3_0_IOperationCompleted = AddressOf Me.Onfensavo_get_statistics_my_machines_3_0_IOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_statistics_my_machines_3_0_I", New Object() {company_id, company_key, who, choice, intervall}, Me.fensavo_get_statistics_my_machines_3_0_IOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for my_machines _3_0_I. Nothing is raised without a subscriber.
    ''' </summary>
    Private Sub Onfensavo_get_statistics_my_machines_3_0_IOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_statistics_my_machines_3_0_ICompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_statistics_my_machines_3_0_ICompleted(Me, New fensavo_get_statistics_my_machines_3_0_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Last of the my_machines variants. _3_0_J differs from _3_0_I only in name and SOAPAction.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_statistics_my_machines_3_0_J", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_statistics_my_machines_3_0_J(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal choice As Integer, ByVal intervall As Integer) As System.Data.DataSet
        ' Any SOAP fault from the _3_0_J operation surfaces here as an exception thrown by Invoke.
        Dim results() As Object = Me.Invoke("fensavo_get_statistics_my_machines_3_0_J", New Object() {company_id, company_key, who, choice, intervall})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_statistics_my_machines_3_0_J(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_statistics_my_machines_3_0_J", New Object() {company_id, company_key, who, choice, intervall}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_statistics_my_machines_3_0_J(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Overlapping calls are allowed because no userState is given.
    ''' </summary>
    Public Overloads Sub fensavo_get_statistics_my_machines_3_0_JAsync(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal choice As Integer, ByVal intervall As Integer)
        Me.fensavo_get_statistics_my_machines_3_0_JAsync(company_id, company_key, who, choice, intervall, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_statistics_my_machines_3_0_JAsync(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal userState As Object)
        If (Me.fensavo_get_statistics_my_machines_3_0_JOperationCompleted Is Nothing) Then
            Me.fensavo_get_statistics_my_machines_3_0_JOperationCompleted = AddressOf Me.Onfensavo_get_statistics_my_machines_3_0_JOperationCompleted
        End If
        ' Starts the _3_0_J request and returns. The result arrives through the _3_0_J handler
        ' below.
        Me.InvokeAsync("fensavo_get_statistics_my_machines_3_0_J", New Object() {company_id, company_key, who, choice, intervall}, Me.fensavo_get_statistics_my_machines_3_0_JOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Passes Results, Error, Cancelled and UserState on to the _3_0_J event when a handler is
    ''' attached.
    ''' </summary>
    Private Sub Onfensavo_get_statistics_my_machines_3_0_JOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_statistics_my_machines_3_0_JCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_statistics_my_machines_3_0_JCompleted(Me, New fensavo_get_statistics_my_machines_3_0_JCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' start_date and stop_date are strings here, unlike the Date parameters of the zone and
    ''' category calls. The client does no date parsing or formatting, so the service alone decides
    ''' which text it accepts.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_statistics_my_machines_date", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_statistics_my_machines_date(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal start_date As String, ByVal stop_date As String) As System.Data.DataSet
        ' The strings go out as xsd:string exactly as given. An empty or Nothing value is sent as
        ' well rather than being rejected on this side.
        Dim results() As Object = Me.Invoke("fensavo_get_statistics_my_machines_date", New Object() {company_id, company_key, who, start_date, stop_date})
        ' Element 0 holds the my_machines_date DataSet, or Nothing when the reply has none.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form with string dates. The text is sent as given, just as in the synchronous call.
    ''' </summary>
    Public Function Beginfensavo_get_statistics_my_machines_date(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal start_date As String, ByVal stop_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_statistics_my_machines_date", New Object() {company_id, company_key, who, start_date, stop_date}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits if needed, then returns the DataSet of a Beginfensavo_get_statistics_my_machines_date
    ''' call or throws any fault it met.
    ''' </summary>
    Public Function Endfensavo_get_statistics_my_machines_date(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' This overload passes Nothing as userState, so concurrent calls are allowed but none can be
    ''' cancelled on its own.
    ''' </summary>
    Public Overloads Sub fensavo_get_statistics_my_machines_dateAsync(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal start_date As String, ByVal stop_date As String)
        ' Forwards all five values unchanged and adds Nothing as the sixth argument, userState.
        Me.fensavo_get_statistics_my_machines_dateAsync(company_id, company_key, who, start_date, stop_date, Nothing)
    End Sub

End Class
