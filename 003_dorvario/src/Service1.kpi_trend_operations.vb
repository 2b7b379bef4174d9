' Sends requests to the remote SOAP service for KPI data and returns each reply as a DataSet, or
' as a single Double for the two trend operations. Each blocking method puts its arguments into an
' Object array in parameter order and passes them with its own name to the inherited Invoke.
' Invoke uses that method's SOAP attribute to build the request and returns the reply values with
' the return value first. Begin/End pairs send the same request through BeginInvoke and EndInvoke.
' Most operations also have ...Async overloads, which start the request with InvokeAsync and
' report back through a Completed event raised from a private callback that is cached in a field
' on first use.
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
    ''' The first attribute argument becomes the SOAPAction header. Wrapped with Literal sends the
    ''' arguments as child elements of one element named after the operation in the request
    ''' namespace, and reads the result from the matching element in the response namespace. The
    ''' Begin and Async variants pass this method's name to the base class, so this attribute also
    ''' shapes their messages.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_KPI_type_dates", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_KPI_type_dates(ByVal company_id As String, ByVal company_key As String, ByVal type_id As String) As System.Data.DataSet
        ' Invoke finds the proxy method whose name equals the string, so the string must stay
        ' equal to this method's name and the array must follow its parameter order. It blocks
        ' until the reply arrives and throws a SoapException when the service returns a fault.
        Dim results() As Object = Me.Invoke("fensavo_get_KPI_type_dates", New Object() {company_id, company_key, type_id})
        ' Element zero is the return value, and no ByRef parameters exist to add more elements.
        ' CType to a reference type passes Nothing through unchanged, so test the result before
        ' reading its tables.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Starts the same request without blocking. callback may be Nothing if the caller waits on the
    ''' returned handle instead. Any fault or transport error surfaces only when the handle is
    ''' passed to Endfensavo_get_KPI_type_dates.
    ''' </summary>
    Public Function Beginfensavo_get_KPI_type_dates(ByVal company_id As String, ByVal company_key As String, ByVal type_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array is built in the same order as in the blocking call, because BeginInvoke also
        ' maps positions onto the blocking method's parameters.
        Return Me.BeginInvoke("fensavo_get_KPI_type_dates", New Object() {company_id, company_key, type_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Call this once for each Begin call; it waits if the request is still running.
    ''' </summary>
    Public Function Endfensavo_get_KPI_type_dates(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke rethrows any error captured while the request ran, so wrap this call rather
        ' than the Begin call when handling service faults.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Passes Nothing as the user state, so completions of overlapping calls started this way
    ''' cannot be told apart by UserState.
    ''' </summary>
    Public Overloads Sub fensavo_get_KPI_type_datesAsync(ByVal company_id As String, ByVal company_key As String, ByVal type_id As String)
        Me.fensavo_get_KPI_type_datesAsync(company_id, company_key, type_id, Nothing)
    End Sub

    ''' <summary>
    ''' userState comes back unchanged in the Completed event arguments; give each outstanding call
    ''' a distinct object if several may overlap.
    ''' </summary>
    Public Overloads Sub fensavo_get_KPI_type_datesAsync(ByVal company_id As String, ByVal company_key As String, ByVal type_id As String, ByVal userState As Object)
        ' The completion delegate is created on first use and kept in the field, so later calls
        ' reuse one delegate instead of allocating one per request.
        If (Me.fensavo_get_KPI_type_datesOperationCompleted Is Nothing) Then
            Me.fensavo_get_KPI_type_datesOperationCompleted = AddressOf Me.Onfensavo_get_KPI_type_datesOperationCompleted
        End If
        ' InvokeAsync records the caller's synchronization context through AsyncOperationManager.
        ' The callback below therefore runs on that context, for example the UI thread of a forms
        ' application, rather than on a network thread.
        Me.InvokeAsync("fensavo_get_KPI_type_dates", New Object() {company_id, company_key, type_id}, Me.fensavo_get_KPI_type_datesOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Receives the base class's completion arguments once the reply, a fault or a cancellation is
    ''' known, and turns them into this operation's Completed event.
    ''' </summary>
    Private Sub Onfensavo_get_KPI_type_datesOperationCompleted(ByVal arg As Object)
        ' The event's backing field is Nothing while no handler is attached. A call made with no
        ' subscribers therefore ends without building event arguments, and any error it raised is
        ' never seen.
        If (Not (Me.fensavo_get_KPI_type_datesCompletedEvent) Is Nothing) Then
            ' InvokeAsync always hands its callback an InvokeCompletedEventArgs, so this cast
            ' holds for every call started by the overload above.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array is passed on together with Error, Cancelled and UserState;
            ' the sender is this proxy, so one handler can serve several proxy instances.
            RaiseEvent fensavo_get_KPI_type_datesCompleted(Me, New fensavo_get_KPI_type_datesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Uses the same wrapped, literal binding as the previous operation; only the SOAPAction and
    ''' the wrapper element name, both taken from this attribute, differ.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_KPI_by_code", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_KPI_by_code(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal group_id As String, ByVal KPI_date As String) As System.Data.DataSet
        ' Five string arguments. KPI_date is sent as plain text in whatever format the caller
        ' supplies, because nothing here parses or checks it.
        Dim results() As Object = Me.Invoke("fensavo_get_KPI_by_code", New Object() {company_id, company_key, code, group_id, KPI_date})
        ' As with the other DataSet operations, a reply with no DataSet gives Nothing rather than
        ' an exception.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Pass the returned IAsyncResult to Endfensavo_get_KPI_by_code exactly once to collect the
    ''' reply or its error.
    ''' </summary>
    Public Function Beginfensavo_get_KPI_by_code(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal group_id As String, ByVal KPI_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_KPI_by_code", New Object() {company_id, company_key, code, group_id, KPI_date}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_KPI_by_code(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for a running request and rethrows any fault it produced before element zero is
        ' read.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards to the full overload with a Nothing user state.
    ''' </summary>
    Public Overloads Sub fensavo_get_KPI_by_codeAsync(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal group_id As String, ByVal KPI_date As String)
        Me.fensavo_get_KPI_by_codeAsync(company_id, company_key, code, group_id, KPI_date, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_KPI_by_codeAsync(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal group_id As String, ByVal KPI_date As String, ByVal userState As Object)
        ' If two threads race here, each assigns a delegate to the same handler, so either result
        ' behaves the same.
        If (Me.fensavo_get_KPI_by_codeOperationCompleted Is Nothing) Then
            Me.fensavo_get_KPI_by_codeOperationCompleted = AddressOf Me.Onfensavo_get_KPI_by_codeOperationCompleted
        End If
        ' Positions must match the blocking method's signature, because the base class writes each
        ' value under the element name of the parameter in that position.
        Me.InvokeAsync("fensavo_get_KPI_by_code", New Object() {company_id, company_key, code, group_id, KPI_date}, Me.fensavo_get_KPI_by_codeOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_KPI_by_codeOperationCompleted(ByVal arg As Object)
        ' Skips building event arguments when no handler is attached; the outcome of such a call
        ' is discarded.
        If (Not (Me.fensavo_get_KPI_by_codeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers read the outcome from the event arguments; the reply, Error and Cancelled
            ' all arrive through this single event.
            RaiseEvent fensavo_get_KPI_by_codeCompleted(Me, New fensavo_get_KPI_by_codeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' choice is an Integer and is written as a numeric element, unlike the string identifiers
    ''' around it. The values it accepts are decided by the service, not checked here.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_KPI", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_KPI(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal type_id As String, ByVal group_id As String, ByVal KPI_date As String) As System.Data.DataSet
        ' Boxing choice into the Object array keeps its Integer type, and the serializer uses that
        ' type to format the element.
        Dim results() As Object = Me.Invoke("fensavo_get_KPI", New Object() {company_id, company_key, choice, type_id, group_id, KPI_date})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Non-blocking form of fensavo_get_KPI; the arguments travel in the same six positions.
    ''' </summary>
    Public Function Beginfensavo_get_KPI(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal type_id As String, ByVal group_id As String, ByVal KPI_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_KPI", New Object() {company_id, company_key, choice, type_id, group_id, KPI_date}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_KPI(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Collects the reply of a request started by Beginfensavo_get_KPI and rethrows any error
        ' it captured.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_KPIAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal type_id As String, ByVal group_id As String, ByVal KPI_date As String)
        ' Forwards to the full overload with no user state.
        Me.fensavo_get_KPIAsync(company_id, company_key, choice, type_id, group_id, KPI_date, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_KPIAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal type_id As String, ByVal group_id As String, ByVal KPI_date As String, ByVal userState As Object)
        ' The cached completion delegate is shared by every event-based call of this operation
        ' made on the same proxy instance.
        If (Me.fensavo_get_KPIOperationCompleted Is Nothing) Then
            Me.fensavo_get_KPIOperationCompleted = AddressOf Me.Onfensavo_get_KPIOperationCompleted
        End If
        ' Starts the request on the caller's synchronization context; completion is reported only
        ' through fensavo_get_KPICompleted.
        Me.InvokeAsync("fensavo_get_KPI", New Object() {company_id, company_key, choice, type_id, group_id, KPI_date}, Me.fensavo_get_KPIOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_KPIOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the reply is dropped here.
        If (Not (Me.fensavo_get_KPICompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event arguments carry the full Results array along with the error, cancellation
            ' flag and user state.
            RaiseEvent fensavo_get_KPICompleted(Me, New fensavo_get_KPICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Adds five level strings (a, b, c, stakeholder and process) between group_id and KPI_date,
    ''' and sends each one as given.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_KPI_2_6", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_KPI_2_6(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal type_id As String, ByVal group_id As String, ByVal a_level As String, ByVal b_level As String, ByVal c_level As String, ByVal stakeholder_level As String, ByVal process_level As String, ByVal KPI_date As String) As System.Data.DataSet
        ' Eleven positions. Changing the parameter list without updating every array for this
        ' operation would send values under the wrong element names, with no compile-time error.
        Dim results() As Object = Me.Invoke("fensavo_get_KPI_2_6", New Object() {company_id, company_key, choice, type_id, group_id, a_level, b_level, c_level, stakeholder_level, process_level, KPI_date})
        ' The reply DataSet may be Nothing; test it before reading its tables.
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_KPI_2_6(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal type_id As String, ByVal group_id As String, ByVal a_level As String, ByVal b_level As String, ByVal c_level As String, ByVal stakeholder_level As String, ByVal process_level As String, ByVal KPI_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin array repeats the blocking method's eleven positions in the same order.
        Return Me.BeginInvoke("fensavo_get_KPI_2_6", New Object() {company_id, company_key, choice, type_id, group_id, a_level, b_level, c_level, stakeholder_level, process_level, KPI_date}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_KPI_2_6(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any fault from the request started by Beginfensavo_get_KPI_2_6.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_KPI_2_6Async(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal type_id As String, ByVal group_id As String, ByVal a_level As String, ByVal b_level As String, ByVal c_level As String, ByVal stakeholder_level As String, ByVal process_level As String, ByVal KPI_date As String)
        ' Forwards with a Nothing user state.
        Me.fensavo_get_KPI_2_6Async(company_id, company_key, choice, type_id, group_id, a_level, b_level, c_level, stakeholder_level, process_level, KPI_date, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_KPI_2_6Async(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal type_id As String, ByVal group_id As String, ByVal a_level As String, ByVal b_level As String, ByVal c_level As String, ByVal stakeholder_level As String, ByVal process_level As String, ByVal KPI_date As String, ByVal userState As Object)
        ' The completion delegate is created once per proxy instance and then reused.
        If (Me.fensavo_get_KPI_2_6OperationCompleted Is Nothing) Then
            Me.fensavo_get_KPI_2_6OperationCompleted = AddressOf Me.Onfensavo_get_KPI_2_6OperationCompleted
        End If
        ' The array must stay aligned with the blocking signature, because the base class maps
        ' values by position.
        Me.InvokeAsync("fensavo_get_KPI_2_6", New Object() {company_id, company_key, choice, type_id, group_id, a_level, b_level, c_level, stakeholder_level, process_level, KPI_date}, Me.fensavo_get_KPI_2_6OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_KPI_2_6OperationCompleted(ByVal arg As Object)
        ' No subscriber means no event arguments are built and the result is discarded.
        If (Not (Me.fensavo_get_KPI_2_6CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The sender is this proxy, and UserState identifies which call finished.
            RaiseEvent fensavo_get_KPI_2_6Completed(Me, New fensavo_get_KPI_2_6CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes the same eleven inputs as fensavo_get_KPI_2_6 and adds owner in the last position, so
    ''' the earlier positions keep their meaning.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_KPI_2_6_A", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_KPI_2_6_A(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal type_id As String, ByVal group_id As String, ByVal a_level As String, ByVal b_level As String, ByVal c_level As String, ByVal stakeholder_level As String, ByVal process_level As String, ByVal KPI_date As String, ByVal owner As String) As System.Data.DataSet
        ' Twelve positions, with owner last. The method-name string selects both the SOAPAction
        ' and the wrapper element.
        Dim results() As Object = Me.Invoke("fensavo_get_KPI_2_6_A", New Object() {company_id, company_key, choice, type_id, group_id, a_level, b_level, c_level, stakeholder_level, process_level, KPI_date, owner})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_KPI_2_6_A(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal type_id As String, ByVal group_id As String, ByVal a_level As String, ByVal b_level As String, ByVal c_level As String, ByVal stakeholder_level As String, ByVal process_level As String, ByVal KPI_date As String, ByVal owner As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The non-blocking start uses the same twelve-element layout as the blocking call.
        Return Me.BeginInvoke("fensavo_get_KPI_2_6_A", New Object() {company_id, company_key, choice, type_id, group_id, a_level, b_level, c_level, stakeholder_level, process_level, KPI_date, owner}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_KPI_2_6_A(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for completion and rethrows any error before reading element zero.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_KPI_2_6_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal type_id As String, ByVal group_id As String, ByVal a_level As String, ByVal b_level As String, ByVal c_level As String, ByVal stakeholder_level As String, ByVal process_level As String, ByVal KPI_date As String, ByVal owner As String)
        ' Forwards with a Nothing user state.
        Me.fensavo_get_KPI_2_6_AAsync(company_id, company_key, choice, type_id, group_id, a_level, b_level, c_level, stakeholder_level, process_level, KPI_date, owner, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_KPI_2_6_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal type_id As String, ByVal group_id As String, ByVal a_level As String, ByVal b_level As String, ByVal c_level As String, ByVal stakeholder_level As String, ByVal process_level As String, ByVal KPI_date As String, ByVal owner As String, ByVal userState As Object)
        ' Lazily creates and caches the completion delegate for this operation.
        If (Me.fensavo_get_KPI_2_6_AOperationCompleted Is Nothing) Then
            Me.fensavo_get_KPI_2_6_AOperationCompleted = AddressOf Me.Onfensavo_get_KPI_2_6_AOperationCompleted
        End If
        ' Runs the request asynchronously; its result arrives through
        ' fensavo_get_KPI_2_6_ACompleted on the caller's context.
        Me.InvokeAsync("fensavo_get_KPI_2_6_A", New Object() {company_id, company_key, choice, type_id, group_id, a_level, b_level, c_level, stakeholder_level, process_level, KPI_date, owner}, Me.fensavo_get_KPI_2_6_AOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_KPI_2_6_AOperationCompleted(ByVal arg As Object)
        ' The reply is ignored when no handler is attached.
        If (Not (Me.fensavo_get_KPI_2_6_ACompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Results, Error, Cancelled and UserState values go to handlers as received.
            RaiseEvent fensavo_get_KPI_2_6_ACompleted(Me, New fensavo_get_KPI_2_6_ACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Has the same parameter names and types as fensavo_get_KPI_2_6_A; on the wire the two differ
    ''' only in SOAPAction and wrapper element name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_KPI_2_6_A_2", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_KPI_2_6_A_2(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal type_id As String, ByVal group_id As String, ByVal a_level As String, ByVal b_level As String, ByVal c_level As String, ByVal stakeholder_level As String, ByVal process_level As String, ByVal KPI_date As String, ByVal owner As String) As System.Data.DataSet
        ' The string must name this method exactly. Naming fensavo_get_KPI_2_6_A instead would
        ' compile and send the other operation's request.
        Dim results() As Object = Me.Invoke("fensavo_get_KPI_2_6_A_2", New Object() {company_id, company_key, choice, type_id, group_id, a_level, b_level, c_level, stakeholder_level, process_level, KPI_date, owner})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_KPI_2_6_A_2(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal type_id As String, ByVal group_id As String, ByVal a_level As String, ByVal b_level As String, ByVal c_level As String, ByVal stakeholder_level As String, ByVal process_level As String, ByVal KPI_date As String, ByVal owner As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same twelve positions as the blocking call above.
        Return Me.BeginInvoke("fensavo_get_KPI_2_6_A_2", New Object() {company_id, company_key, choice, type_id, group_id, a_level, b_level, c_level, stakeholder_level, process_level, KPI_date, owner}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_KPI_2_6_A_2(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any error captured during the request started by Beginfensavo_get_KPI_2_6_A_2.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_KPI_2_6_A_2Async(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal type_id As String, ByVal group_id As String, ByVal a_level As String, ByVal b_level As String, ByVal c_level As String, ByVal stakeholder_level As String, ByVal process_level As String, ByVal KPI_date As String, ByVal owner As String)
        ' Forwards with no user state.
        Me.fensavo_get_KPI_2_6_A_2Async(company_id, company_key, choice, type_id, group_id, a_level, b_level, c_level, stakeholder_level, process_level, KPI_date, owner, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_KPI_2_6_A_2Async(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal type_id As String, ByVal group_id As String, ByVal a_level As String, ByVal b_level As String, ByVal c_level As String, ByVal stakeholder_level As String, ByVal process_level As String, ByVal KPI_date As String, ByVal owner As String, ByVal userState As Object)
        ' The completion delegate is cached per proxy instance after its first use.
        If (Me.fensavo_get_KPI_2_6_A_2OperationCompleted Is Nothing) Then
            Me.fensavo_get_KPI_2_6_A_2OperationCompleted = AddressOf Me.Onfensavo_get_KPI_2_6_A_2OperationCompleted
        End If
        ' Completion is reported through fensavo_get_KPI_2_6_A_2Completed on the caller's
        ' synchronization context.
        Me.InvokeAsync("fensavo_get_KPI_2_6_A_2", New Object() {company_id, company_key, choice, type_id, group_id, a_level, b_level, c_level, stakeholder_level, process_level, KPI_date, owner}, Me.fensavo_get_KPI_2_6_A_2OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_KPI_2_6_A_2OperationCompleted(ByVal arg As Object)
        ' Without subscribers the outcome is dropped.
        If (Not (Me.fensavo_get_KPI_2_6_A_2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the unchanged Results array and the error, cancellation and
            ' user-state values.
            RaiseEvent fensavo_get_KPI_2_6_A_2Completed(Me, New fensavo_get_KPI_2_6_A_2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' KPI_date is a Date here rather than a String. The XML serializer writes it as an xs:dateTime
    ''' value, and the Date's Kind decides whether a time-zone offset or a trailing Z is written.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_KPI_2_6_B", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_KPI_2_6_B(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal type_id As String, ByVal group_id As String, ByVal a_level As String, ByVal b_level As String, ByVal c_level As String, ByVal stakeholder_level As String, ByVal process_level As String, ByVal KPI_date As Date, ByVal owner As String) As System.Data.DataSet
        ' Because the Date is boxed with its type intact, the serializer, not the caller, controls
        ' its text form.
        Dim results() As Object = Me.Invoke("fensavo_get_KPI_2_6_B", New Object() {company_id, company_key, choice, type_id, group_id, a_level, b_level, c_level, stakeholder_level, process_level, KPI_date, owner})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_KPI_2_6_B(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal type_id As String, ByVal group_id As String, ByVal a_level As String, ByVal b_level As String, ByVal c_level As String, ByVal stakeholder_level As String, ByVal process_level As String, ByVal KPI_date As Date, ByVal owner As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin array carries the Date-typed KPI_date in the same position as the blocking
        ' call.
        Return Me.BeginInvoke("fensavo_get_KPI_2_6_B", New Object() {company_id, company_key, choice, type_id, group_id, a_level, b_level, c_level, stakeholder_level, process_level, KPI_date, owner}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_KPI_2_6_B(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for the request and rethrows any fault before casting element zero.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_KPI_2_6_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal type_id As String, ByVal group_id As String, ByVal a_level As String, ByVal b_level As String, ByVal c_level As String, ByVal stakeholder_level As String, ByVal process_level As String, ByVal KPI_date As Date, ByVal owner As String)
        ' Forwards with a Nothing user state.
        Me.fensavo_get_KPI_2_6_BAsync(company_id, company_key, choice, type_id, group_id, a_level, b_level, c_level, stakeholder_level, process_level, KPI_date, owner, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_KPI_2_6_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal type_id As String, ByVal group_id As String, ByVal a_level As String, ByVal b_level As String, ByVal c_level As String, ByVal stakeholder_level As String, ByVal process_level As String, ByVal KPI_date As Date, ByVal owner As String, ByVal userState As Object)
        ' Creates the completion delegate once and reuses it afterwards.
        If (Me.fensavo_get_KPI_2_6_BOperationCompleted Is Nothing) Then
            Me.fensavo_get_KPI_2_6_BOperationCompleted = AddressOf Me.Onfensavo_get_KPI_2_6_BOperationCompleted
        End If
        ' Sends the same twelve values asynchronously; the result arrives through
        ' fensavo_get_KPI_2_6_BCompleted.
        Me.InvokeAsync("fensavo_get_KPI_2_6_B", New Object() {company_id, company_key, choice, type_id, group_id, a_level, b_level, c_level, stakeholder_level, process_level, KPI_date, owner}, Me.fensavo_get_KPI_2_6_BOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_KPI_2_6_BOperationCompleted(ByVal arg As Object)
        ' With no handler attached, nothing is raised and the result is lost.
        If (Not (Me.fensavo_get_KPI_2_6_BCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes on the whole Results array, the error, the cancellation flag and the user
            ' state.
            RaiseEvent fensavo_get_KPI_2_6_BCompleted(Me, New fensavo_get_KPI_2_6_BCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Has the same signature as fensavo_get_KPI_2_6_B, including the Date-typed KPI_date; only the
    ''' SOAPAction and wrapper element name differ.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_KPI_2_6_C", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_KPI_2_6_C(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal type_id As String, ByVal group_id As String, ByVal a_level As String, ByVal b_level As String, ByVal c_level As String, ByVal stakeholder_level As String, ByVal process_level As String, ByVal KPI_date As Date, ByVal owner As String) As System.Data.DataSet
        ' The method-name string alone routes this request to the _C operation rather than _B.
        Dim results() As Object = Me.Invoke("fensavo_get_KPI_2_6_C", New Object() {company_id, company_key, choice, type_id, group_id, a_level, b_level, c_level, stakeholder_level, process_level, KPI_date, owner})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_KPI_2_6_C(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal type_id As String, ByVal group_id As String, ByVal a_level As String, ByVal b_level As String, ByVal c_level As String, ByVal stakeholder_level As String, ByVal process_level As String, ByVal KPI_date As Date, ByVal owner As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same twelve positions, with the Date in the eleventh.
        Return Me.BeginInvoke("fensavo_get_KPI_2_6_C", New Object() {company_id, company_key, choice, type_id, group_id, a_level, b_level, c_level, stakeholder_level, process_level, KPI_date, owner}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_KPI_2_6_C(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any error from the request before unpacking the DataSet.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_KPI_2_6_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal type_id As String, ByVal group_id As String, ByVal a_level As String, ByVal b_level As String, ByVal c_level As String, ByVal stakeholder_level As String, ByVal process_level As String, ByVal KPI_date As Date, ByVal owner As String)
        ' Forwards with no user state.
        Me.fensavo_get_KPI_2_6_CAsync(company_id, company_key, choice, type_id, group_id, a_level, b_level, c_level, stakeholder_level, process_level, KPI_date, owner, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_KPI_2_6_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal type_id As String, ByVal group_id As String, ByVal a_level As String, ByVal b_level As String, ByVal c_level As String, ByVal stakeholder_level As String, ByVal process_level As String, ByVal KPI_date As Date, ByVal owner As String, ByVal userState As Object)
        ' Caches the completion delegate on first use.
        If (Me.fensavo_get_KPI_2_6_COperationCompleted Is Nothing) Then
            Me.fensavo_get_KPI_2_6_COperationCompleted = AddressOf Me.Onfensavo_get_KPI_2_6_COperationCompleted
        End If
        ' The result is reported through fensavo_get_KPI_2_6_CCompleted on the caller's context.
        Me.InvokeAsync("fensavo_get_KPI_2_6_C", New Object() {company_id, company_key, choice, type_id, group_id, a_level, b_level, c_level, stakeholder_level, process_level, KPI_date, owner}, Me.fensavo_get_KPI_2_6_COperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_KPI_2_6_COperationCompleted(ByVal arg As Object)
        ' The result is discarded when no handler is attached.
        If (Not (Me.fensavo_get_KPI_2_6_CCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Event arguments carry the Results array and call status without change.
            RaiseEvent fensavo_get_KPI_2_6_CCompleted(Me, New fensavo_get_KPI_2_6_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Returns one Double instead of a DataSet. KPI_date is text here, and show_value is an Integer
    ''' whose accepted values are decided by the service.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_KPI_trend", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_KPI_trend(ByVal company_id As String, ByVal company_key As String, ByVal KPI_code As String, ByVal KPI_date As String, ByVal show_value As Integer) As Double
        Dim results() As Object = Me.Invoke("fensavo_get_KPI_trend", New Object() {company_id, company_key, KPI_code, KPI_date, show_value})
        ' Under Option Strict Off, CType from Object to Double goes through a runtime conversion
        ' that turns Nothing into 0, so an absent value reads the same as a real zero.
        Return CType(results(0),Double)
    End Function

    Public Function Beginfensavo_get_KPI_trend(ByVal company_id As String, ByVal company_key As String, ByVal KPI_code As String, ByVal KPI_date As String, ByVal show_value As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Five positions, in the same order as the blocking call.
        Return Me.BeginInvoke("fensavo_get_KPI_trend", New Object() {company_id, company_key, KPI_code, KPI_date, show_value}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_KPI_trend(ByVal asyncResult As System.IAsyncResult) As Double
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Applies the same Object-to-Double conversion as the blocking form after EndInvoke has
        ' rethrown any error.
        Return CType(results(0),Double)
    End Function

    Public Overloads Sub fensavo_get_KPI_trendAsync(ByVal company_id As String, ByVal company_key As String, ByVal KPI_code As String, ByVal KPI_date As String, ByVal show_value As Integer)
        ' Forwards with a Nothing user state.
        Me.fensavo_get_KPI_trendAsync(company_id, company_key, KPI_code, KPI_date, show_value, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_KPI_trendAsync(ByVal company_id As String, ByVal company_key As String, ByVal KPI_code As String, ByVal KPI_date As String, ByVal show_value As Integer, ByVal userState As Object)
        ' The completion delegate is created once per proxy instance.
        If (Me.fensavo_get_KPI_trendOperationCompleted Is Nothing) Then
            Me.fensavo_get_KPI_trendOperationCompleted = AddressOf Me.Onfensavo_get_KPI_trendOperationCompleted
        End If
        ' Reports through fensavo_get_KPI_trendCompleted. The Double stays boxed inside Results
        ' until a handler reads it.
        Me.InvokeAsync("fensavo_get_KPI_trend", New Object() {company_id, company_key, KPI_code, KPI_date, show_value}, Me.fensavo_get_KPI_trendOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_KPI_trendOperationCompleted(ByVal arg As Object)
        ' Without a handler the trend value is discarded.
        If (Not (Me.fensavo_get_KPI_trendCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The unconverted Results array reaches the event arguments, so no Double conversion
            ' happens at this point.
            RaiseEvent fensavo_get_KPI_trendCompleted(Me, New fensavo_get_KPI_trendCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Date-typed counterpart of fensavo_get_KPI_trend, with the same argument order. KPI_date is
    ''' written by the serializer as xs:dateTime instead of as caller-formatted text.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_KPI_trend_2_6_B", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_KPI_trend_2_6_B(ByVal company_id As String, ByVal company_key As String, ByVal KPI_code As String, ByVal KPI_date As Date, ByVal show_value As Integer) As Double
        ' The Date keeps its type in the boxed array, which lets the serializer format it.
        Dim results() As Object = Me.Invoke("fensavo_get_KPI_trend_2_6_B", New Object() {company_id, company_key, KPI_code, KPI_date, show_value})
        ' As in fensavo_get_KPI_trend, a Nothing result converts to 0 here.
        Return CType(results(0),Double)
    End Function

    Public Function Beginfensavo_get_KPI_trend_2_6_B(ByVal company_id As String, ByVal company_key As String, ByVal KPI_code As String, ByVal KPI_date As Date, ByVal show_value As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same five positions as the blocking call; collect the result with
        ' Endfensavo_get_KPI_trend_2_6_B.
        Return Me.BeginInvoke("fensavo_get_KPI_trend_2_6_B", New Object() {company_id, company_key, KPI_code, KPI_date, show_value}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_KPI_trend_2_6_B(ByVal asyncResult As System.IAsyncResult) As Double
        ' Rethrows any fault captured during the request before the conversion below.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Converts element zero to Double; Nothing becomes 0, as in the blocking form.
        Return CType(results(0),Double)
    End Function
End Class
