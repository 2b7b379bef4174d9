Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Completion target for the event-based fensavo_get_generic_stop_reasons_ds call, run on the
    ''' context InvokeAsync captured when that call started. Checking the event's hidden backing
    ''' field first means no typed args object is built when nobody has subscribed. In that case the
    ''' outcome, including any Error, is dropped without being observed.
    ''' </summary>
    Private Sub Onfensavo_get_generic_stop_reasons_dsOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_generic_stop_reasons_dsCompletedEvent) Is Nothing) Then
            ' The base class hands this callback an InvokeCompletedEventArgs boxed as Object, so
            ' the CType only recovers the real type. Results, Error, Cancelled and UserState are
            ' then copied into the typed args unchanged.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' RaiseEvent runs the handlers synchronously on this thread, one after another. An
            ' exception thrown by a handler propagates out of this callback and is not routed into
            ' the Error property.
            RaiseEvent fensavo_get_generic_stop_reasons_dsCompleted(Me, New fensavo_get_generic_stop_reasons_dsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The action URI is sent as the SOAPAction header. With Literal use and Wrapped style, the
    ''' body is one element named after the operation in the request namespace, with one child
    ''' element per VB parameter named exactly like that parameter. Renaming company_id or choice
    ''' therefore changes the XML the server receives, even though no caller code breaks.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.production-data.example/ws/Service1/fensavo_get_generic_stop_reasons_2_3", RequestNamespace:="http://www.production-data.example/ws/Service1", ResponseNamespace:="http://www.production-data.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_generic_stop_reasons_2_3(ByVal company_id As String, ByVal company_key As String, ByVal stop_category As String, ByVal choice As Integer) As System.Data.DataSet
        ' Invoke looks up this method by the name string, serializes the array by position against
        ' the parameter list, and blocks until the response arrives. A SOAP fault surfaces here as
        ' a SoapException. For example, choice = 2 is boxed into the array and written as an
        ' integer element after stop_category.
        Dim results() As Object = Me.Invoke("fensavo_get_generic_stop_reasons_2_3", New Object() {company_id, company_key, stop_category, choice})
        ' Index 0 of the results array is the operation's return value; later indexes would hold
        ' out parameters, and this operation has none. If the response yields Nothing, CType
        ' passes Nothing through, so callers should test for it before touching Tables.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Starts the same 2_3 request without blocking. The callback may be Nothing, in which case the
    ''' caller must wait on the returned IAsyncResult. That same object must later be passed to
    ''' Endfensavo_get_generic_stop_reasons_2_3 to collect the DataSet.
    ''' </summary>
    Public Function Beginfensavo_get_generic_stop_reasons_2_3(ByVal company_id As String, ByVal company_key As String, ByVal stop_category As String, ByVal choice As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_generic_stop_reasons_2_3", New Object() {company_id, company_key, stop_category, choice}, callback, asyncState)
    End Function

    ''' <summary>
    ''' EndInvoke waits if the request is still running and rethrows any failure from it. With the
    ''' Begin/End pattern, errors therefore appear at this call rather than in the AsyncCallback.
    ''' </summary>
    Public Function Endfensavo_get_generic_stop_reasons_2_3(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Shorthand that passes Nothing as userState. The Completed handler then sees UserState as
    ''' Nothing, and the call offers no token CancelAsync could use to single it out.
    ''' </summary>
    Public Overloads Sub fensavo_get_generic_stop_reasons_2_3Async(ByVal company_id As String, ByVal company_key As String, ByVal stop_category As String, ByVal choice As Integer)
        Me.fensavo_get_generic_stop_reasons_2_3Async(company_id, company_key, stop_category, choice, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_generic_stop_reasons_2_3Async(ByVal company_id As String, ByVal company_key As String, ByVal stop_category As String, ByVal choice As Integer, ByVal userState As Object)
        ' Created only on the first Async call for 2_3 and reused by every later one on this
        ' instance. Each 2_3 completion is therefore routed to the same private handler below.
        If (Me.fensavo_get_generic_stop_reasons_2_3OperationCompleted Is Nothing) Then
            Me.fensavo_get_generic_stop_reasons_2_3OperationCompleted = AddressOf Me.Onfensavo_get_generic_stop_reasons_2_3OperationCompleted
        End If
        ' InvokeAsync captures the caller's synchronization context and returns at once. When the
        ' request ends, it posts the cached delegate with an InvokeCompletedEventArgs whose
        ' UserState is the userState given here; that userState is also the key CancelAsync
        ' matches.
        Me.InvokeAsync("fensavo_get_generic_stop_reasons_2_3", New Object() {company_id, company_key, stop_category, choice}, Me.fensavo_get_generic_stop_reasons_2_3OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_generic_stop_reasons_2_3OperationCompleted(ByVal arg As Object)
        ' Same guard as the other completion handlers: with no subscriber to
        ' fensavo_get_generic_stop_reasons_2_3Completed, both results and errors are discarded
        ' silently.
        If (Not (Me.fensavo_get_generic_stop_reasons_2_3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_generic_stop_reasons_2_3Completed(Me, New fensavo_get_generic_stop_reasons_2_3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Same four parameters and binding settings as 2_3. Only the action URI here, and the
    ''' operation name string in the calls below, distinguish this request on the wire.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.production-data.example/ws/Service1/fensavo_get_generic_stop_reasons_2_5", RequestNamespace:="http://www.production-data.example/ws/Service1", ResponseNamespace:="http://www.production-data.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_generic_stop_reasons_2_5(ByVal company_id As String, ByVal company_key As String, ByVal stop_category As String, ByVal choice As Integer) As System.Data.DataSet
        ' Must name fensavo_get_generic_stop_reasons_2_5 exactly. A leftover 2_3 here would
        ' silently call the other operation.
        Dim results() As Object = Me.Invoke("fensavo_get_generic_stop_reasons_2_5", New Object() {company_id, company_key, stop_category, choice})
        ' Returns element 0 as a DataSet; a Nothing response stays Nothing after CType.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Non-blocking 2_5 request; pair it only with Endfensavo_get_generic_stop_reasons_2_5, passing
    ''' the IAsyncResult returned here.
    ''' </summary>
    Public Function Beginfensavo_get_generic_stop_reasons_2_5(ByVal company_id As String, ByVal company_key As String, ByVal stop_category As String, ByVal choice As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_generic_stop_reasons_2_5", New Object() {company_id, company_key, stop_category, choice}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Blocks until the 2_5 request finishes, then rethrows its failure or returns element 0 as a
    ''' DataSet.
    ''' </summary>
    Public Function Endfensavo_get_generic_stop_reasons_2_5(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards with a Nothing userState, so this call cannot be cancelled individually through
    ''' CancelAsync.
    ''' </summary>
    Public Overloads Sub fensavo_get_generic_stop_reasons_2_5Async(ByVal company_id As String, ByVal company_key As String, ByVal stop_category As String, ByVal choice As Integer)
        Me.fensavo_get_generic_stop_reasons_2_5Async(company_id, company_key, stop_category, choice, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_generic_stop_reasons_2_5Async(ByVal company_id As String, ByVal company_key As String, ByVal stop_category As String, ByVal choice As Integer, ByVal userState As Object)
        ' The delegate field for 2_5 is separate from the 2_3 field, so the two operations never
        ' share a completion handler even though their signatures match.
        If (Me.fensavo_get_generic_stop_reasons_2_5OperationCompleted Is Nothing) Then
            Me.fensavo_get_generic_stop_reasons_2_5OperationCompleted = AddressOf Me.Onfensavo_get_generic_stop_reasons_2_5OperationCompleted
        End If
        ' The argument order in this array must match the parameter order of
        ' fensavo_get_generic_stop_reasons_2_5, because serialization is positional.
        Me.InvokeAsync("fensavo_get_generic_stop_reasons_2_5", New Object() {company_id, company_key, stop_category, choice}, Me.fensavo_get_generic_stop_reasons_2_5OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_generic_stop_reasons_2_5OperationCompleted(ByVal arg As Object)
        ' Skips building fensavo_get_generic_stop_reasons_2_5CompletedEventArgs when no handler is
        ' attached; otherwise the raw completion values are forwarded unchanged.
        If (Not (Me.fensavo_get_generic_stop_reasons_2_5CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_generic_stop_reasons_2_5Completed(Me, New fensavo_get_generic_stop_reasons_2_5CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Third operation with the identical company_id, company_key, stop_category and choice
    ''' signature. A caller choosing among 2_3, 2_5 and 2_6 gets a different server operation only
    ''' because of the name used.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.production-data.example/ws/Service1/fensavo_get_generic_stop_reasons_2_6", RequestNamespace:="http://www.production-data.example/ws/Service1", ResponseNamespace:="http://www.production-data.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_generic_stop_reasons_2_6(ByVal company_id As String, ByVal company_key As String, ByVal stop_category As String, ByVal choice As Integer) As System.Data.DataSet
        ' Blocking call; choice is boxed as an Integer and serialized after the three strings,
        ' matching the order of the method's parameters.
        Dim results() As Object = Me.Invoke("fensavo_get_generic_stop_reasons_2_6", New Object() {company_id, company_key, stop_category, choice})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begins 2_6 without blocking; the returned IAsyncResult is the only handle for collecting the
    ''' result.
    ''' </summary>
    Public Function Beginfensavo_get_generic_stop_reasons_2_6(ByVal company_id As String, ByVal company_key As String, ByVal stop_category As String, ByVal choice As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_generic_stop_reasons_2_6", New Object() {company_id, company_key, stop_category, choice}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits for the 2_6 request if needed and rethrows its error; otherwise it yields element 0
    ''' cast to DataSet.
    ''' </summary>
    Public Function Endfensavo_get_generic_stop_reasons_2_6(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards with Nothing as userState, so the handler cannot tell this call apart from others
    ''' started the same way.
    ''' </summary>
    Public Overloads Sub fensavo_get_generic_stop_reasons_2_6Async(ByVal company_id As String, ByVal company_key As String, ByVal stop_category As String, ByVal choice As Integer)
        Me.fensavo_get_generic_stop_reasons_2_6Async(company_id, company_key, stop_category, choice, Nothing)
    End Sub

    ''' <summary>
    ''' Completion comes only through fensavo_get_generic_stop_reasons_2_6Completed, on the context
    ''' captured at this call.
    ''' </summary>
    Public Overloads Sub fensavo_get_generic_stop_reasons_2_6Async(ByVal company_id As String, ByVal company_key As String, ByVal stop_category As String, ByVal choice As Integer, ByVal userState As Object)
        ' The first Async call for 2_6 binds the private handler; later calls reuse it.
        If (Me.fensavo_get_generic_stop_reasons_2_6OperationCompleted Is Nothing) Then
            Me.fensavo_get_generic_stop_reasons_2_6OperationCompleted = AddressOf Me.Onfensavo_get_generic_stop_reasons_2_6OperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_generic_stop_reasons_2_6", New Object() {company_id, company_key, stop_category, choice}, Me.fensavo_get_generic_stop_reasons_2_6OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_generic_stop_reasons_2_6OperationCompleted(ByVal arg As Object)
        ' Raises fensavo_get_generic_stop_reasons_2_6Completed only when it has a subscriber,
        ' wrapping Results, Error, Cancelled and UserState unchanged.
        If (Not (Me.fensavo_get_generic_stop_reasons_2_6CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_generic_stop_reasons_2_6Completed(Me, New fensavo_get_generic_stop_reasons_2_6CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Three-parameter operation with no choice argument. Its wrapped request element carries
    ''' company_id, company_key and stop_category in that order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.production-data.example/ws/Service1/fensavo_get_stop_reasons_by_group", RequestNamespace:="http://www.production-data.example/ws/Service1", ResponseNamespace:="http://www.production-data.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_stop_reasons_by_group(ByVal company_id As String, ByVal company_key As String, ByVal stop_category As String) As System.Data.DataSet
        ' The array has three elements. Adding a parameter to the method without adding it here,
        ' at the same position, would misalign every later value.
        Dim results() As Object = Me.Invoke("fensavo_get_stop_reasons_by_group", New Object() {company_id, company_key, stop_category})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Non-blocking form of the by-group request; the callback receives the same IAsyncResult that
    ''' must go to Endfensavo_get_stop_reasons_by_group.
    ''' </summary>
    Public Function Beginfensavo_get_stop_reasons_by_group(ByVal company_id As String, ByVal company_key As String, ByVal stop_category As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_stop_reasons_by_group", New Object() {company_id, company_key, stop_category}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Rethrows any failure of the by-group request; otherwise it returns element 0 as a DataSet,
    ''' or Nothing.
    ''' </summary>
    Public Function Endfensavo_get_stop_reasons_by_group(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState to the full Async overload below.
    ''' </summary>
    Public Overloads Sub fensavo_get_stop_reasons_by_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal stop_category As String)
        Me.fensavo_get_stop_reasons_by_groupAsync(company_id, company_key, stop_category, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_stop_reasons_by_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal stop_category As String, ByVal userState As Object)
        If (Me.fensavo_get_stop_reasons_by_groupOperationCompleted Is Nothing) Then
            Me.fensavo_get_stop_reasons_by_groupOperationCompleted = AddressOf Me.Onfensavo_get_stop_reasons_by_groupOperationCompleted
        End If
        ' Sends the three arguments and routes completion through the cached by-group delegate,
        ' carrying userState into the event args.
        Me.InvokeAsync("fensavo_get_stop_reasons_by_group", New Object() {company_id, company_key, stop_category}, Me.fensavo_get_stop_reasons_by_groupOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_stop_reasons_by_groupOperationCompleted(ByVal arg As Object)
        ' No subscriber means the by-group result and any error are dropped here.
        If (Not (Me.fensavo_get_stop_reasons_by_groupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_stop_reasons_by_groupCompleted(Me, New fensavo_get_stop_reasons_by_groupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Adds machine_id as a fourth string after stop_category. The wrapped body therefore contains
    ''' four child elements, in the order of this method's parameters.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.production-data.example/ws/Service1/fensavo_divide_stop_get_stop_reasons_by_group", RequestNamespace:="http://www.production-data.example/ws/Service1", ResponseNamespace:="http://www.production-data.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_divide_stop_get_stop_reasons_by_group(ByVal company_id As String, ByVal company_key As String, ByVal stop_category As String, ByVal machine_id As String) As System.Data.DataSet
        ' Array order company_id, company_key, stop_category, machine_id must follow the parameter
        ' list; swapping the last two strings would still compile but send each value under the
        ' other's element name.
        Dim results() As Object = Me.Invoke("fensavo_divide_stop_get_stop_reasons_by_group", New Object() {company_id, company_key, stop_category, machine_id})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begins the divide-stop request; the matching End method is
    ''' Endfensavo_divide_stop_get_stop_reasons_by_group.
    ''' </summary>
    Public Function Beginfensavo_divide_stop_get_stop_reasons_by_group(ByVal company_id As String, ByVal company_key As String, ByVal stop_category As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_divide_stop_get_stop_reasons_by_group", New Object() {company_id, company_key, stop_category, machine_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits if needed, rethrows failures, and casts element 0 to DataSet.
    ''' </summary>
    Public Function Endfensavo_divide_stop_get_stop_reasons_by_group(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_divide_stop_get_stop_reasons_by_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal stop_category As String, ByVal machine_id As String)
        Me.fensavo_divide_stop_get_stop_reasons_by_groupAsync(company_id, company_key, stop_category, machine_id, Nothing)
    End Sub

    Public Overloads Sub fensavo_divide_stop_get_stop_reasons_by_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal stop_category As String, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_divide_stop_get_stop_reasons_by_groupOperationCompleted Is Nothing) Then
            Me.fensavo_divide_stop_get_stop_reasons_by_groupOperationCompleted = AddressOf Me.Onfensavo_divide_stop_get_stop_reasons_by_groupOperationCompleted
        End If
        ' Uses this operation's own cached delegate, so its completion raises
        ' fensavo_divide_stop_get_stop_reasons_by_groupCompleted and no other event.
        Me.InvokeAsync("fensavo_divide_stop_get_stop_reasons_by_group", New Object() {company_id, company_key, stop_category, machine_id}, Me.fensavo_divide_stop_get_stop_reasons_by_groupOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_divide_stop_get_stop_reasons_by_groupOperationCompleted(ByVal arg As Object)
        ' Forwards the completion only when a handler is attached; otherwise the outcome is lost.
        If (Not (Me.fensavo_divide_stop_get_stop_reasons_by_groupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_divide_stop_get_stop_reasons_by_groupCompleted(Me, New fensavo_divide_stop_get_stop_reasons_by_groupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Same four string parameters as the divide-stop operation, but a different action URI and
    ''' operation name. Callers pick one of the two only by the method they call.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.production-data.example/ws/Service1/fensavo_get_stop_reasons_by_group_and_line", RequestNamespace:="http://www.production-data.example/ws/Service1", ResponseNamespace:="http://www.production-data.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_stop_reasons_by_group_and_line(ByVal company_id As String, ByVal company_key As String, ByVal stop_category As String, ByVal machine_id As String) As System.Data.DataSet
        ' Blocking call; machine_id is the last element, matching its place in the signature.
        Dim results() As Object = Me.Invoke("fensavo_get_stop_reasons_by_group_and_line", New Object() {company_id, company_key, stop_category, machine_id})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Non-blocking form; the IAsyncResult must go to
    ''' Endfensavo_get_stop_reasons_by_group_and_line.
    ''' </summary>
    Public Function Beginfensavo_get_stop_reasons_by_group_and_line(ByVal company_id As String, ByVal company_key As String, ByVal stop_category As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_stop_reasons_by_group_and_line", New Object() {company_id, company_key, stop_category, machine_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Rethrows the by-group-and-line request's failure, or returns element 0 as DataSet.
    ''' </summary>
    Public Function Endfensavo_get_stop_reasons_by_group_and_line(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_stop_reasons_by_group_and_lineAsync(ByVal company_id As String, ByVal company_key As String, ByVal stop_category As String, ByVal machine_id As String)
        Me.fensavo_get_stop_reasons_by_group_and_lineAsync(company_id, company_key, stop_category, machine_id, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_stop_reasons_by_group_and_lineAsync(ByVal company_id As String, ByVal company_key As String, ByVal stop_category As String, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_get_stop_reasons_by_group_and_lineOperationCompleted Is Nothing) Then
            Me.fensavo_get_stop_reasons_by_group_and_lineOperationCompleted = AddressOf Me.Onfensavo_get_stop_reasons_by_group_and_lineOperationCompleted
        End If
        ' Routes completion through the delegate cached above; userState comes back as UserState
        ' in the event args.
        Me.InvokeAsync("fensavo_get_stop_reasons_by_group_and_line", New Object() {company_id, company_key, stop_category, machine_id}, Me.fensavo_get_stop_reasons_by_group_and_lineOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_stop_reasons_by_group_and_lineOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the result of this call is never seen.
        If (Not (Me.fensavo_get_stop_reasons_by_group_and_lineCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_stop_reasons_by_group_and_lineCompleted(Me, New fensavo_get_stop_reasons_by_group_and_lineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes machine_id instead of stop_category, plus priority as an Integer. The wrapped request
    ''' therefore has three string children followed by an integer child named priority.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.production-data.example/ws/Service1/fensavo_get_planned_orders_with_priority", RequestNamespace:="http://www.production-data.example/ws/Service1", ResponseNamespace:="http://www.production-data.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_planned_orders_with_priority(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal priority As Integer) As System.Data.DataSet
        ' priority is boxed into the array after machine_id. For example, priority = 1 is
        ' serialized as the fourth child element.
        Dim results() As Object = Me.Invoke("fensavo_get_planned_orders_with_priority", New Object() {company_id, company_key, machine_id, priority})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Non-blocking planned-orders request; collect it with
    ''' Endfensavo_get_planned_orders_with_priority.
    ''' </summary>
    Public Function Beginfensavo_get_planned_orders_with_priority(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal priority As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_planned_orders_with_priority", New Object() {company_id, company_key, machine_id, priority}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Blocks until completion, then rethrows or returns element 0 as DataSet.
    ''' </summary>
    Public Function Endfensavo_get_planned_orders_with_priority(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Supplies Nothing as userState, so the completion event's UserState is Nothing.
    ''' </summary>
    Public Overloads Sub fensavo_get_planned_orders_with_priorityAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal priority As Integer)
        Me.fensavo_get_planned_orders_with_priorityAsync(company_id, company_key, machine_id, priority, Nothing)
    End Sub

    ''' <summary>
    ''' Completion is raised through fensavo_get_planned_orders_with_priorityCompleted with the
    ''' userState given here.
    ''' </summary>
    Public Overloads Sub fensavo_get_planned_orders_with_priorityAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal priority As Integer, ByVal userState As Object)
        ' Binds the planned-orders completion handler once per proxy instance.
        If (Me.fensavo_get_planned_orders_with_priorityOperationCompleted Is Nothing) Then
            Me.fensavo_get_planned_orders_with_priorityOperationCompleted = AddressOf Me.Onfensavo_get_planned_orders_with_priorityOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_planned_orders_with_priority", New Object() {company_id, company_key, machine_id, priority}, Me.fensavo_get_planned_orders_with_priorityOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_planned_orders_with_priorityOperationCompleted(ByVal arg As Object)
        ' Skips raising when no handler is attached to
        ' fensavo_get_planned_orders_with_priorityCompleted.
        If (Not (Me.fensavo_get_planned_orders_with_priorityCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_planned_orders_with_priorityCompleted(Me, New fensavo_get_planned_orders_with_priorityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The only operation here whose return type is String rather than DataSet, so the response
    ''' element is deserialized as text.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.production-data.example/ws/Service1/fensavo_get_running_orders_machine", RequestNamespace:="http://www.production-data.example/ws/Service1", ResponseNamespace:="http://www.production-data.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_running_orders_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As String
        Dim results() As Object = Me.Invoke("fensavo_get_running_orders_machine", New Object() {company_id, company_key, machine_id})
        ' Element 0 is cast to String; a Nothing response becomes a Nothing String, not an empty
        ' one, so callers comparing lengths must check for Nothing first.
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Non-blocking form of the String-returning request; the matching End method returns String
    ''' too.
    ''' </summary>
    Public Function Beginfensavo_get_running_orders_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_running_orders_machine", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits if needed and rethrows failures; otherwise it returns element 0 as String.
    ''' </summary>
    Public Function Endfensavo_get_running_orders_machine(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function

    Public Overloads Sub fensavo_get_running_orders_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_get_running_orders_machineAsync(company_id, company_key, machine_id, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_running_orders_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_get_running_orders_machineOperationCompleted Is Nothing) Then
            Me.fensavo_get_running_orders_machineOperationCompleted = AddressOf Me.Onfensavo_get_running_orders_machineOperationCompleted
        End If
        ' Completion is delivered through fensavo_get_running_orders_machineCompleted, with
        ' userState carried through.
        Me.InvokeAsync("fensavo_get_running_orders_machine", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_running_orders_machineOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_running_orders_machineOperationCompleted(ByVal arg As Object)
        ' No subscriber means the returned String and any error are discarded.
        If (Not (Me.fensavo_get_running_orders_machineCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_running_orders_machineCompleted(Me, New fensavo_get_running_orders_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Same three inputs as fensavo_get_running_orders_machine but a separate operation whose
    ''' response is a DataSet instead of a String.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.production-data.example/ws/Service1/fensavo_get_running_orders_machine_ds", RequestNamespace:="http://www.production-data.example/ws/Service1", ResponseNamespace:="http://www.production-data.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_running_orders_machine_ds(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("fensavo_get_running_orders_machine_ds", New Object() {company_id, company_key, machine_id})
        ' Element 0 cast to DataSet; Nothing passes through unchanged.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Non-blocking DataSet variant; collect it with Endfensavo_get_running_orders_machine_ds.
    ''' </summary>
    Public Function Beginfensavo_get_running_orders_machine_ds(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_running_orders_machine_ds", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Rethrows any failure of the _ds request, or returns its DataSet.
    ''' </summary>
    Public Function Endfensavo_get_running_orders_machine_ds(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_running_orders_machine_dsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_get_running_orders_machine_dsAsync(company_id, company_key, machine_id, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_running_orders_machine_dsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_get_running_orders_machine_dsOperationCompleted Is Nothing) Then
            Me.fensavo_get_running_orders_machine_dsOperationCompleted = AddressOf Me.Onfensavo_get_running_orders_machine_dsOperationCompleted
        End If
        ' Uses the _ds delegate field, which is distinct from the String variant's field, so the
        ' two completions never cross.
        Me.InvokeAsync("fensavo_get_running_orders_machine_ds", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_running_orders_machine_dsOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_running_orders_machine_dsOperationCompleted(ByVal arg As Object)
        ' Raises fensavo_get_running_orders_machine_dsCompleted only when someone listens.
        If (Not (Me.fensavo_get_running_orders_machine_dsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_running_orders_machine_dsCompleted(Me, New fensavo_get_running_orders_machine_dsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Third running-orders operation with the same three string inputs; only the name and action
    ''' URI separate it from the _ds variant.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.production-data.example/ws/Service1/fensavo_get_running_orders_machine_ds_2", RequestNamespace:="http://www.production-data.example/ws/Service1", ResponseNamespace:="http://www.production-data.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_running_orders_machine_ds_2(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("fensavo_get_running_orders_machine_ds_2", New Object() {company_id, company_key, machine_id})
        ' Returns element 0 as DataSet, or Nothing if the response carried none.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Non-blocking form; pair it with Endfensavo_get_running_orders_machine_ds_2.
    ''' </summary>
    Public Function Beginfensavo_get_running_orders_machine_ds_2(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_running_orders_machine_ds_2", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits for the _ds_2 request if needed and rethrows any failure from it.
    ''' </summary>
    Public Function Endfensavo_get_running_orders_machine_ds_2(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards with a Nothing userState to the overload below.
    ''' </summary>
    Public Overloads Sub fensavo_get_running_orders_machine_ds_2Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_get_running_orders_machine_ds_2Async(company_id, company_key, machine_id, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_running_orders_machine_ds_2Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_get_running_orders_machine_ds_2OperationCompleted Is Nothing) Then
            Me.fensavo_get_running_orders_machine_ds_2OperationCompleted = AddressOf Me.Onfensavo_get_running_orders_machine_ds_2OperationCompleted
        End If
        ' Reuses the delegate cached for this operation. Results come back only through
        ' fensavo_get_running_orders_machine_ds_2Completed.
        Me.InvokeAsync("fensavo_get_running_orders_machine_ds_2", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_running_orders_machine_ds_2OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_running_orders_machine_ds_2OperationCompleted(ByVal arg As Object)
        ' Last completion handler in the class; as with the others, no subscriber means the _ds_2
        ' outcome is dropped without building typed args.
        If (Not (Me.fensavo_get_running_orders_machine_ds_2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_running_orders_machine_ds_2Completed(Me, New fensavo_get_running_orders_machine_ds_2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

End Class
