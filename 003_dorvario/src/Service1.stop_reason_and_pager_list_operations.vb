' Wraps a remote SOAP service as typed client calls that fetch stop records, stop, setup-stop and
' scrap reason lists, pagers and pager groups, machine log books and shift data, each returned as
' a DataSet. Each operation takes company_id and company_key as its first two arguments and has a
' blocking form built on Invoke. All but the last also get a Begin/End pair built on BeginInvoke
' and EndInvoke, and an event-based Async form built on InvokeAsync. On the Async path, control
' runs from the Async method through InvokeAsync to a private per-operation handler, which raises
' the matching Completed event. The state shared between calls is one callback delegate per
' operation, filled on first use, plus the Url and connection settings of the base protocol
' instance.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global

    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' The operation string handed to Invoke must equal this method's name. The base class
        ''' looks up the method of that name to read its SOAP action, namespaces and parameter
        ''' metadata from this attribute, so renaming the method without changing the string breaks
        ''' the call. With Literal use and Wrapped style, the request body is one element named
        ''' after the operation, with one child element per parameter in declaration order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_without_stopreason_2_4_I", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_stop_without_stopreason_2_4_I(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal username As String, ByVal department As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
            ' The array must list the arguments in the same order as this method's parameters,
            ' because slots are paired with parameter element names by position. Swapping
            ' start_date and stop_date here would send each value under the other's name. Invoke
            ' blocks until the response arrives, and it throws a SoapException for a SOAP fault or
            ' a WebException for a transport failure.
            Dim results() As Object = Me.Invoke("fensavo_get_stop_without_stopreason_2_4_I", New Object() {company_id, company_key, choice, username, department, machine_id, start_date, stop_date})
            ' results(0) holds the deserialized return value. If the response carries no value, it
            ' is Nothing and so is the returned DataSet, so callers should test for Nothing before
            ' reading tables. CType throws InvalidCastException only if the value is some other
            ' type.
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Sends the same request without blocking and returns at once with an IAsyncResult.
        ''' callback and asyncState are not sent to the service. asyncState comes back as the
        ''' result's AsyncState, and callback runs once the response is in. The argument array must
        ''' match the blocking form slot for slot.
        ''' </summary>
        Public Function Beginfensavo_get_stop_without_stopreason_2_4_I(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal username As String, ByVal department As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_stop_without_stopreason_2_4_I", New Object() {company_id, company_key, choice, username, department, machine_id, start_date, stop_date}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Must receive the IAsyncResult returned by the matching Begin call. EndInvoke waits if
        ''' the call is still running and rethrows any fault or transport error raised during it, so
        ''' failures surface here rather than in Begin.
        ''' </summary>
        Public Function Endfensavo_get_stop_without_stopreason_2_4_I(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Passes Nothing as userState. Completions started this way carry no state that a handler
        ''' could use to tell overlapping calls apart.
        ''' </summary>
        Public Overloads Sub fensavo_get_stop_without_stopreason_2_4_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal username As String, ByVal department As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date)
            Me.fensavo_get_stop_without_stopreason_2_4_IAsync(company_id, company_key, choice, username, department, machine_id, start_date, stop_date, Nothing)
        End Sub

        ''' <summary>
        ''' The delegate field is created on the first Async call and reused afterwards, so later
        ''' calls allocate no new callback. InvokeAsync captures the calling thread's
        ''' synchronization context, so a call started on a UI thread completes back on that thread.
        ''' userState is returned in the event args and is the key that CancelAsync takes to cancel
        ''' this call.
        ''' </summary>
        Public Overloads Sub fensavo_get_stop_without_stopreason_2_4_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal username As String, ByVal department As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            If (Me.fensavo_get_stop_without_stopreason_2_4_IOperationCompleted Is Nothing) Then
                Me.fensavo_get_stop_without_stopreason_2_4_IOperationCompleted = AddressOf Me.Onfensavo_get_stop_without_stopreason_2_4_IOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_stop_without_stopreason_2_4_I", New Object() {company_id, company_key, choice, username, department, machine_id, start_date, stop_date}, Me.fensavo_get_stop_without_stopreason_2_4_IOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Runs when InvokeAsync finishes. arg is the base class's InvokeCompletedEventArgs,
        ''' carrying the results array, any error, the cancelled flag and the userState. All four
        ''' are copied into the typed args, so a handler should check Error and Cancelled before
        ''' reading the result.
        ''' </summary>
        Private Sub Onfensavo_get_stop_without_stopreason_2_4_IOperationCompleted(ByVal arg As Object)
            ' Is binds tighter than Not, so this reads as Not (handlers Is Nothing). If no handler
            ' is attached to the Completed event, the outcome, including any error, is dropped
            ' without notice.
            If (Not (Me.fensavo_get_stop_without_stopreason_2_4_ICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_stop_without_stopreason_2_4_ICompleted(Me, New fensavo_get_stop_without_stopreason_2_4_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Takes only the two company arguments. The _3_0_B variant further down adds a choice
        ''' integer and carries its own SOAP action, so the two are separate remote operations.
        ''' Switching between them means changing the action, the Invoke string and the argument
        ''' array together.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_reason_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_stop_reason_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' This two-slot array mirrors the two parameters. A parameter added to the signature
            ' must also be added here at the same position, and in the Begin and Async forms
            ' below.
            Dim results() As Object = Me.Invoke("fensavo_get_stop_reason_list", New Object() {company_id, company_key})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' callback and asyncState follow the operation's own parameters and stay local; only the
        ''' two company values go into the request.
        ''' </summary>
        Public Function Beginfensavo_get_stop_reason_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_stop_reason_list", New Object() {company_id, company_key}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Yields the same DataSet the blocking call would have returned, taken from the first slot
        ''' of EndInvoke's results, or rethrows the call's failure.
        ''' </summary>
        Public Function Endfensavo_get_stop_reason_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Forwards to the overload below with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_get_stop_reason_listAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_stop_reason_listAsync(company_id, company_key, Nothing)
        End Sub

        ''' <summary>
        ''' Reuses the same lazily created delegate on every call after the first. Overlapping calls
        ''' are told apart only by the userState each caller passes.
        ''' </summary>
        Public Overloads Sub fensavo_get_stop_reason_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_stop_reason_listOperationCompleted Is Nothing) Then
                Me.fensavo_get_stop_reason_listOperationCompleted = AddressOf Me.Onfensavo_get_stop_reason_listOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_stop_reason_list", New Object() {company_id, company_key}, Me.fensavo_get_stop_reason_listOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' If no handler is subscribed, the completed result and any error are discarded. Otherwise
        ''' they are wrapped in the operation's own typed args, with Results, Error, Cancelled and
        ''' UserState passed through unchanged.
        ''' </summary>
        Private Sub Onfensavo_get_stop_reason_listOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_stop_reason_listCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_stop_reason_listCompleted(Me, New fensavo_get_stop_reason_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Has the same two-argument shape as the plain stop reason list, but its own SOAP action
        ''' and Invoke string, so the service treats it as a different operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_setup_stop_reason_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_setup_stop_reason_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The first two slots carry company_id and company_key, in the order the attributed
            ' method declares them.
            Dim results() As Object = Me.Invoke("fensavo_get_setup_stop_reason_list", New Object() {company_id, company_key})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Starts the request in the background. The IAsyncResult it returns is what the matching
        ''' End method needs to collect the DataSet or the error.
        ''' </summary>
        Public Function Beginfensavo_get_setup_stop_reason_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_setup_stop_reason_list", New Object() {company_id, company_key}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Waits if the call is still pending, then casts the first result slot the same way the
        ''' blocking form does.
        ''' </summary>
        Public Function Endfensavo_get_setup_stop_reason_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Shorthand that passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub fensavo_get_setup_stop_reason_listAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_setup_stop_reason_listAsync(company_id, company_key, Nothing)
        End Sub

        ''' <summary>
        ''' The delegate is assigned only while the field is Nothing, so it is created once per
        ''' proxy instance and shared by all later calls of this operation.
        ''' </summary>
        Public Overloads Sub fensavo_get_setup_stop_reason_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_setup_stop_reason_listOperationCompleted Is Nothing) Then
                Me.fensavo_get_setup_stop_reason_listOperationCompleted = AddressOf Me.Onfensavo_get_setup_stop_reason_listOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_setup_stop_reason_list", New Object() {company_id, company_key}, Me.fensavo_get_setup_stop_reason_listOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Turns the base completion args into the typed args for this operation's Completed event,
        ''' which is raised only when at least one handler is attached.
        ''' </summary>
        Private Sub Onfensavo_get_setup_stop_reason_listOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_setup_stop_reason_listCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_setup_stop_reason_listCompleted(Me, New fensavo_get_setup_stop_reason_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' choice is an Integer sent as an XML int in the third slot. The values it accepts and
        ''' their effect are decided by the service, and nothing here checks them before sending.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_reason_list_3_0_B", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_stop_reason_list_3_0_B(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer) As System.Data.DataSet
            ' The slot order company_id, company_key, choice must match the parameter order above
            ' and the Begin and Async forms below.
            Dim results() As Object = Me.Invoke("fensavo_get_stop_reason_list_3_0_B", New Object() {company_id, company_key, choice})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Adds callback and asyncState after choice. Only the first three values are serialized
        ''' into the request.
        ''' </summary>
        Public Function Beginfensavo_get_stop_reason_list_3_0_B(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_stop_reason_list_3_0_B", New Object() {company_id, company_key, choice}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Any SOAP fault or transport failure from the background call is thrown here when the
        ''' result is collected.
        ''' </summary>
        Public Function Endfensavo_get_stop_reason_list_3_0_B(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Delegates to the four-argument overload with a Nothing userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_stop_reason_list_3_0_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer)
            Me.fensavo_get_stop_reason_list_3_0_BAsync(company_id, company_key, choice, Nothing)
        End Sub

        ''' <summary>
        ''' Passes the three request values unchanged to InvokeAsync, together with the shared
        ''' completion delegate, which is created on first use.
        ''' </summary>
        Public Overloads Sub fensavo_get_stop_reason_list_3_0_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal userState As Object)
            If (Me.fensavo_get_stop_reason_list_3_0_BOperationCompleted Is Nothing) Then
                Me.fensavo_get_stop_reason_list_3_0_BOperationCompleted = AddressOf Me.Onfensavo_get_stop_reason_list_3_0_BOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_stop_reason_list_3_0_B", New Object() {company_id, company_key, choice}, Me.fensavo_get_stop_reason_list_3_0_BOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises the Completed event with the base args re-wrapped in the operation's typed args.
        ''' With no handler attached, the outcome is silently ignored.
        ''' </summary>
        Private Sub Onfensavo_get_stop_reason_list_3_0_BOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_stop_reason_list_3_0_BCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_stop_reason_list_3_0_BCompleted(Me, New fensavo_get_stop_reason_list_3_0_BCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Requests the scrap reason list using only the two company arguments. The result comes
        ''' back as a DataSet, or Nothing if the response has no value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_scrapreason_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_scrapreason_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The Invoke string must match the method name exactly, including the spelling
            ' scrapreason without an underscore, for the base class to find this attribute.
            Dim results() As Object = Me.Invoke("fensavo_get_scrapreason_list", New Object() {company_id, company_key})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Begins the same request. The returned handle must later go to the End method below.
        ''' </summary>
        Public Function Beginfensavo_get_scrapreason_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_scrapreason_list", New Object() {company_id, company_key}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Rethrows a failure from the background call, or returns the DataSet cast from the first
        ''' result slot.
        ''' </summary>
        Public Function Endfensavo_get_scrapreason_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        Public Overloads Sub fensavo_get_scrapreason_listAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_scrapreason_listAsync(company_id, company_key, Nothing)
        End Sub

        ''' <summary>
        ''' The callback delegate is created on the first call and kept in its field for reuse.
        ''' </summary>
        Public Overloads Sub fensavo_get_scrapreason_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_scrapreason_listOperationCompleted Is Nothing) Then
                Me.fensavo_get_scrapreason_listOperationCompleted = AddressOf Me.Onfensavo_get_scrapreason_listOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_scrapreason_list", New Object() {company_id, company_key}, Me.fensavo_get_scrapreason_listOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Does nothing when no handler is subscribed, so failures in an unobserved call go
        ''' unreported.
        ''' </summary>
        Private Sub Onfensavo_get_scrapreason_listOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_scrapreason_listCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_scrapreason_listCompleted(Me, New fensavo_get_scrapreason_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Returns pager groups. The group identifiers it yields are what fensavo_get_pager
        ''' expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_pager_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_pager_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Takes only the two company arguments, and the DataSet comes back from the first
            ' result slot as with the other list calls.
            Dim results() As Object = Me.Invoke("fensavo_get_pager_list", New Object() {company_id, company_key})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Non-blocking counterpart of the pager list call. Pair the returned handle with the End
        ''' method below.
        ''' </summary>
        Public Function Beginfensavo_get_pager_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_pager_list", New Object() {company_id, company_key}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Collects the pager list DataSet, or rethrows the background call's error.
        ''' </summary>
        Public Function Endfensavo_get_pager_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        Public Overloads Sub fensavo_get_pager_listAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_pager_listAsync(company_id, company_key, Nothing)
        End Sub

        ''' <summary>
        ''' Uses the same lazy delegate setup as the other Async methods. userState lets a handler
        ''' match the completion to its request.
        ''' </summary>
        Public Overloads Sub fensavo_get_pager_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_pager_listOperationCompleted Is Nothing) Then
                Me.fensavo_get_pager_listOperationCompleted = AddressOf Me.Onfensavo_get_pager_listOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_pager_list", New Object() {company_id, company_key}, Me.fensavo_get_pager_listOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Forwards results, error, cancellation and userState unchanged into the typed args for
        ''' the pager list Completed event.
        ''' </summary>
        Private Sub Onfensavo_get_pager_listOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_pager_listCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_pager_listCompleted(Me, New fensavo_get_pager_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' pager_group_id is a String sent in the third slot. No format or range is checked before
        ''' it goes out, so an empty or Nothing value is forwarded as it is.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_pager", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_pager(ByVal company_id As String, ByVal company_key As String, ByVal pager_group_id As String) As System.Data.DataSet
            ' The slot order company_id, company_key, pager_group_id must match the parameter
            ' order declared above.
            Dim results() As Object = Me.Invoke("fensavo_get_pager", New Object() {company_id, company_key, pager_group_id})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Carries the same three request values as the blocking call. callback and asyncState are
        ''' kept local and not sent.
        ''' </summary>
        Public Function Beginfensavo_get_pager(ByVal company_id As String, ByVal company_key As String, ByVal pager_group_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_pager", New Object() {company_id, company_key, pager_group_id}, callback, asyncState)
        End Function

        Public Function Endfensavo_get_pager(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub fensavo_get_pagerAsync(ByVal company_id As String, ByVal company_key As String, ByVal pager_group_id As String)
            Me.fensavo_get_pagerAsync(company_id, company_key, pager_group_id, Nothing)
        End Sub

        ''' <summary>
        ''' Hands the three request values and the shared completion delegate to InvokeAsync,
        ''' creating the delegate on first use.
        ''' </summary>
        Public Overloads Sub fensavo_get_pagerAsync(ByVal company_id As String, ByVal company_key As String, ByVal pager_group_id As String, ByVal userState As Object)
            If (Me.fensavo_get_pagerOperationCompleted Is Nothing) Then
                Me.fensavo_get_pagerOperationCompleted = AddressOf Me.Onfensavo_get_pagerOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_pager", New Object() {company_id, company_key, pager_group_id}, Me.fensavo_get_pagerOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises the pager Completed event only if a handler is attached; otherwise the outcome is
        ''' discarded.
        ''' </summary>
        Private Sub Onfensavo_get_pagerOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_pagerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_pagerCompleted(Me, New fensavo_get_pagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Another two-argument list call, distinct from the pager list above by its own action and
        ''' Invoke string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_pager_group_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_pager_group_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Two slots, company_id then company_key, matching the declared parameter order.
            Dim results() As Object = Me.Invoke("fensavo_get_pager_group_list", New Object() {company_id, company_key})
            Return CType(results(0), System.Data.DataSet)
        End Function

        Public Function Beginfensavo_get_pager_group_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_pager_group_list", New Object() {company_id, company_key}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the pager group DataSet from the first result slot, or rethrows the background
        ''' call's failure.
        ''' </summary>
        Public Function Endfensavo_get_pager_group_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        Public Overloads Sub fensavo_get_pager_group_listAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_pager_group_listAsync(company_id, company_key, Nothing)
        End Sub

        ''' <summary>
        ''' The completion delegate is created once per instance and reused by every later call of
        ''' this operation.
        ''' </summary>
        Public Overloads Sub fensavo_get_pager_group_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_pager_group_listOperationCompleted Is Nothing) Then
                Me.fensavo_get_pager_group_listOperationCompleted = AddressOf Me.Onfensavo_get_pager_group_listOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_pager_group_list", New Object() {company_id, company_key}, Me.fensavo_get_pager_group_listOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Re-wraps the base completion args for the pager group list Completed event and drops
        ''' them when no handler is attached.
        ''' </summary>
        Private Sub Onfensavo_get_pager_group_listOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_pager_group_listCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_pager_group_listCompleted(Me, New fensavo_get_pager_group_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Lists the machines that have a log book. Their identifiers are the values for machine_id
        ''' in fensavo_get_log_book_on_machine.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machines_with_log_book", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_machines_with_log_book(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The two company values make up the whole request, and the reply is cast from the
            ' first result slot to a DataSet.
            Dim results() As Object = Me.Invoke("fensavo_get_machines_with_log_book", New Object() {company_id, company_key})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Begins the log book machine lookup in the background. The returned handle goes to the
        ''' matching End method.
        ''' </summary>
        Public Function Beginfensavo_get_machines_with_log_book(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_machines_with_log_book", New Object() {company_id, company_key}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Blocks until the lookup completes if it has not yet, then returns the DataSet or
        ''' rethrows its error.
        ''' </summary>
        Public Function Endfensavo_get_machines_with_log_book(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        Public Overloads Sub fensavo_get_machines_with_log_bookAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_machines_with_log_bookAsync(company_id, company_key, Nothing)
        End Sub

        ''' <summary>
        ''' Lazily creates the shared completion delegate, then starts the call with the caller's
        ''' userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_machines_with_log_bookAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_machines_with_log_bookOperationCompleted Is Nothing) Then
                Me.fensavo_get_machines_with_log_bookOperationCompleted = AddressOf Me.Onfensavo_get_machines_with_log_bookOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_machines_with_log_book", New Object() {company_id, company_key}, Me.fensavo_get_machines_with_log_bookOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Passes results, error, cancellation and userState through to the typed Completed event
        ''' args.
        ''' </summary>
        Private Sub Onfensavo_get_machines_with_log_bookOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_machines_with_log_bookCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_machines_with_log_bookCompleted(Me, New fensavo_get_machines_with_log_bookCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' machine_id is a String sent in the third slot. It is forwarded without any check, so
        ''' whether an unknown or empty id yields an empty DataSet or a fault depends on the
        ''' service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_log_book_on_machine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_log_book_on_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' The slot order company_id, company_key, machine_id must match the parameter order
            ' declared above.
            Dim results() As Object = Me.Invoke("fensavo_get_log_book_on_machine", New Object() {company_id, company_key, machine_id})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Same three request values as the blocking form; callback and asyncState are consumed
        ''' locally.
        ''' </summary>
        Public Function Beginfensavo_get_log_book_on_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_log_book_on_machine", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function

        Public Function Endfensavo_get_log_book_on_machine(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        Public Overloads Sub fensavo_get_log_book_on_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_log_book_on_machineAsync(company_id, company_key, machine_id, Nothing)
        End Sub

        ''' <summary>
        ''' Starts the log book request with the shared completion delegate, creating it if this is
        ''' the first Async call.
        ''' </summary>
        Public Overloads Sub fensavo_get_log_book_on_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_log_book_on_machineOperationCompleted Is Nothing) Then
                Me.fensavo_get_log_book_on_machineOperationCompleted = AddressOf Me.Onfensavo_get_log_book_on_machineOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_log_book_on_machine", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_log_book_on_machineOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises the log book Completed event only when a handler is subscribed.
        ''' </summary>
        Private Sub Onfensavo_get_log_book_on_machineOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_log_book_on_machineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_log_book_on_machineCompleted(Me, New fensavo_get_log_book_on_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Sends two Date bounds and then a department string. The dates are serialized as XML
        ''' dateTime values and forwarded unchanged, so any ordering or validation of the period is
        ''' left to the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_shift_codes_period", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_shift_codes_period(ByVal company_id As String, ByVal company_key As String, ByVal start_period As Date, ByVal end_period As Date, ByVal department As String) As System.Data.DataSet
            ' The slot order start_period, end_period, department must match the declared
            ' parameters. Swapping the two dates here would send each under the other's name.
            Dim results() As Object = Me.Invoke("fensavo_get_shift_codes_period", New Object() {company_id, company_key, start_period, end_period, department})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Begin form with the same five request values followed by the local callback and
        ''' asyncState.
        ''' </summary>
        Public Function Beginfensavo_get_shift_codes_period(ByVal company_id As String, ByVal company_key As String, ByVal start_period As Date, ByVal end_period As Date, ByVal department As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_shift_codes_period", New Object() {company_id, company_key, start_period, end_period, department}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Collects the shift code DataSet, or rethrows any error from the background call.
        ''' </summary>
        Public Function Endfensavo_get_shift_codes_period(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        Public Overloads Sub fensavo_get_shift_codes_periodAsync(ByVal company_id As String, ByVal company_key As String, ByVal start_period As Date, ByVal end_period As Date, ByVal department As String)
            Me.fensavo_get_shift_codes_periodAsync(company_id, company_key, start_period, end_period, department, Nothing)
        End Sub

        ''' <summary>
        ''' Uses the lazily created delegate as the other Async methods do. The five request values
        ''' are passed on in the same order as in the blocking form.
        ''' </summary>
        Public Overloads Sub fensavo_get_shift_codes_periodAsync(ByVal company_id As String, ByVal company_key As String, ByVal start_period As Date, ByVal end_period As Date, ByVal department As String, ByVal userState As Object)
            If (Me.fensavo_get_shift_codes_periodOperationCompleted Is Nothing) Then
                Me.fensavo_get_shift_codes_periodOperationCompleted = AddressOf Me.Onfensavo_get_shift_codes_periodOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_shift_codes_period", New Object() {company_id, company_key, start_period, end_period, department}, Me.fensavo_get_shift_codes_periodOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Wraps the base completion args for the shift code Completed event; with no handler
        ''' attached, the result is dropped.
        ''' </summary>
        Private Sub Onfensavo_get_shift_codes_periodOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_shift_codes_periodCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_shift_codes_periodCompleted(Me, New fensavo_get_shift_codes_periodCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Unlike the operations above, this one has no Begin/End pair or Async method alongside
        ''' it. Callers that must not block have to run it on their own worker thread.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_gph_current_week_shift", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_gph_current_week_shift(ByVal company_id As String, ByVal company_key As String, ByVal start_period As Date, ByVal department As String, ByVal shift As Integer) As System.Data.DataSet
            ' The order differs from fensavo_get_shift_codes_period: the department follows a
            ' single date, and shift comes last.
            Dim results() As Object = Me.Invoke("fensavo_get_gph_current_week_shift", New Object() {company_id, company_key, start_period, department, shift})
            ' As with the other calls, the first result slot is cast to a DataSet. It is Nothing
            ' when the response carries no value.
            Return CType(results(0), System.Data.DataSet)
        End Function

    End Class

End Namespace
