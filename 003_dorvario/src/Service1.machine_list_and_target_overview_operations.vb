' Calls eleven remote SOAP operations, each returning a DataSet. Every operation but the last
' comes in three forms: a blocking call, a Begin/End pair and an event-based Async form. Each call
' packs its arguments into an Object array in signature order and passes it, with the operation
' name, to the SoapHttpClientProtocol base class. The base class serializes the request, sends it
' to the instance's Url and returns the response values, where element 0 is the DataSet. The Async
' forms share one pattern: a per-operation callback delegate field is filled on first use,
' InvokeAsync reports back through it, and a private handler turns the base-class completion
' arguments into a typed Completed event. A Begin call must be paired with End on the same
' IAsyncResult to get either the result or the failure.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global

    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' The first string is sent as the SOAPAction header. Wrapped, literal style makes the
        ''' request body a single element named after the operation, with one child per parameter in
        ''' declaration order. Renaming or reordering a parameter therefore changes the message the
        ''' server receives, so this attribute, the signature and the argument array must be kept in
        ''' step.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_EE_2_3_L", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_EE_2_3_L(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department As String, ByVal order_by As String) As System.Data.DataSet
            ' Invoke blocks the calling thread until the response arrives or the request fails. A
            ' server fault surfaces as a SoapException and a transport failure as a WebException,
            ' so nothing is returned in those cases. The Integer choice is boxed into the array
            ' and sent as an int element; the strings go as they are, with no checks here.
            Dim results() As Object = Me.Invoke("fensavo_get_EE_2_3_L", New Object() {company_id, company_key, choice, department, order_by})
            ' With no ByRef parameters the response array holds only the return value, at index 0.
            ' CType yields Nothing if the server sent no DataSet, so callers should allow for a
            ' Nothing result. An object of any other type throws InvalidCastException.
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Starts the same request and returns at once without waiting. When the request finishes,
        ''' the optional callback runs, and asyncState is carried unchanged in the returned
        ''' IAsyncResult so one callback can tell several calls apart.
        ''' </summary>
        Public Function Beginfensavo_get_EE_2_3_L(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department As String, ByVal order_by As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_EE_2_3_L", New Object() {company_id, company_key, choice, department, order_by}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Must be given the IAsyncResult from the matching Begin call. It blocks if the request is
        ''' still running, and any fault or transport error from the call is thrown here rather than
        ''' from Begin.
        ''' </summary>
        Public Function Endfensavo_get_EE_2_3_L(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps the result the same way as the blocking call: index 0 cast to DataSet, with
            ' Nothing passed through.
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Passes Nothing as userState. Such a call can't be singled out later through
        ''' CancelAsync(userState), and completion handlers see Nothing in UserState.
        ''' </summary>
        Public Overloads Sub fensavo_get_EE_2_3_LAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department As String, ByVal order_by As String)
            Me.fensavo_get_EE_2_3_LAsync(company_id, company_key, choice, department, order_by, Nothing)
        End Sub

        Public Overloads Sub fensavo_get_EE_2_3_LAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department As String, ByVal order_by As String, ByVal userState As Object)
            ' Creates the completion delegate on the first async call and keeps it in the field.
            ' Later calls on the same instance reuse that one delegate instead of allocating a new
            ' one each time.
            If (Me.fensavo_get_EE_2_3_LOperationCompleted Is Nothing) Then
                Me.fensavo_get_EE_2_3_LOperationCompleted = AddressOf Me.Onfensavo_get_EE_2_3_LOperationCompleted
            End If
            ' InvokeAsync returns at once. When the call ends, the base class calls the delegate
            ' with an InvokeCompletedEventArgs, posted through the synchronization context
            ' captured at this call, so in a UI application the handler runs on the UI thread. A
            ' non-null userState that matches a still-pending call is rejected with an
            ' ArgumentException.
            Me.InvokeAsync("fensavo_get_EE_2_3_L", New Object() {company_id, company_key, choice, department, order_by}, Me.fensavo_get_EE_2_3_LOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Runs once for every finished InvokeAsync call of this operation, whether it succeeded,
        ''' failed or was cancelled. It receives the completion arguments typed as Object because it
        ''' is called through the base-class callback.
        ''' </summary>
        Private Sub Onfensavo_get_EE_2_3_LOperationCompleted(ByVal arg As Object)
            ' The CompletedEvent field is the delegate list behind the Completed event. When no
            ' handler is attached, the outcome, errors included, is dropped before any event
            ' arguments are built.
            If (Not (Me.fensavo_get_EE_2_3_LCompletedEvent) Is Nothing) Then
                ' The cast cannot fail for calls started by the Async method above, because the
                ' base class always passes InvokeCompletedEventArgs to this callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged. Handlers should
                ' test Error and Cancelled before using the result, because a failed or cancelled
                ' call carries no usable DataSet.
                RaiseEvent fensavo_get_EE_2_3_LCompleted(Me, New fensavo_get_EE_2_3_LCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Takes only the two values that lead every operation in this class: company_id and
        ''' company_key. They are put into the message body as plain strings, and the proxy does not
        ''' change or check them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_target_overview", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_target_overview(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Same blocking round trip as the first operation, but the wrapped request element
            ' carries just two children, in the order company_id then company_key.
            Dim results() As Object = Me.Invoke("fensavo_get_target_overview", New Object() {company_id, company_key})
            ' Index 0 is the only response value. Nothing comes back as Nothing, and a value that
            ' is not a DataSet throws InvalidCastException.
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Non-blocking start of the same two-argument request. Keep the returned IAsyncResult,
        ''' because only Endfensavo_get_target_overview can collect the result from it.
        ''' </summary>
        Public Function Beginfensavo_get_target_overview(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_target_overview", New Object() {company_id, company_key}, callback, asyncState)
        End Function

        Public Function Endfensavo_get_target_overview(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the request started by Beginfensavo_get_target_overview finishes, then
            ' rethrows any failure. Passing a result from another operation's Begin call would
            ' cast that operation's return value instead.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        Public Overloads Sub fensavo_get_target_overviewAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with a Nothing state. Overlapping calls made this way cannot be told apart
            ' in the Completed handler, because every one reports Nothing in UserState.
            Me.fensavo_get_target_overviewAsync(company_id, company_key, Nothing)
        End Sub

        Public Overloads Sub fensavo_get_target_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Lazily creates the callback for this operation only. Each operation in the class has
            ' its own delegate field and its own handler, so completions never cross between
            ' operations.
            If (Me.fensavo_get_target_overviewOperationCompleted Is Nothing) Then
                Me.fensavo_get_target_overviewOperationCompleted = AddressOf Me.Onfensavo_get_target_overviewOperationCompleted
            End If
            ' userState comes back in the Completed event arguments, which makes a unique state
            ' the way to match overlapping target overview requests with their results.
            Me.InvokeAsync("fensavo_get_target_overview", New Object() {company_id, company_key}, Me.fensavo_get_target_overviewOperationCompleted, userState)
        End Sub

        Private Sub Onfensavo_get_target_overviewOperationCompleted(ByVal arg As Object)
            ' Nothing is raised unless at least one handler is attached to
            ' fensavo_get_target_overviewCompleted.
            If (Not (Me.fensavo_get_target_overviewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the four base-class completion values in the event-argument type for this
                ' operation and raises the event on the context captured when the call was
                ' started.
                RaiseEvent fensavo_get_target_overviewCompleted(Me, New fensavo_get_target_overviewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Has the same two-string shape as fensavo_get_target_overview. The server tells the two
        ''' apart only by the action string and the wrapper element name, so the quoted names must
        ''' not be swapped.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_target_detail", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_target_detail(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The name passed to Invoke must equal this method's SOAP method name; a mismatch
            ' fails when the request is prepared, before anything is sent.
            Dim results() As Object = Me.Invoke("fensavo_get_target_detail", New Object() {company_id, company_key})
            Return CType(results(0), System.Data.DataSet)
        End Function

        Public Function Beginfensavo_get_target_detail(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the request and returns at once; callback and asyncState are handled as in
            ' the other Begin methods.
            Return Me.BeginInvoke("fensavo_get_target_detail", New Object() {company_id, company_key}, callback, asyncState)
        End Function

        Public Function Endfensavo_get_target_detail(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Any exception raised while the request was running is rethrown from here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        Public Overloads Sub fensavo_get_target_detailAsync(ByVal company_id As String, ByVal company_key As String)
            ' Same as the next overload with userState set to Nothing.
            Me.fensavo_get_target_detailAsync(company_id, company_key, Nothing)
        End Sub

        Public Overloads Sub fensavo_get_target_detailAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Fills the delegate field on the first call and reuses it on later calls on this
            ' instance.
            If (Me.fensavo_get_target_detailOperationCompleted Is Nothing) Then
                Me.fensavo_get_target_detailOperationCompleted = AddressOf Me.Onfensavo_get_target_detailOperationCompleted
            End If
            ' Returns at once. The outcome comes back only through the
            ' fensavo_get_target_detailCompleted event, so a handler must be attached before this
            ' call for the result to be seen.
            Me.InvokeAsync("fensavo_get_target_detail", New Object() {company_id, company_key}, Me.fensavo_get_target_detailOperationCompleted, userState)
        End Sub

        Private Sub Onfensavo_get_target_detailOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the finished call is silently discarded.
            If (Not (Me.fensavo_get_target_detailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors are passed along in the event arguments rather than thrown, so a failure
                ' goes unnoticed unless the handler checks Error.
                RaiseEvent fensavo_get_target_detailCompleted(Me, New fensavo_get_target_detailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Adds a single department string after the two leading values; the proxy forwards it
        ''' unchanged, whether empty or Nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_machine_list_dep", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_machine_list_dep(ByVal company_id As String, ByVal company_key As String, ByVal department As String) As System.Data.DataSet
            ' The array order company_id, company_key, department must match the declaration,
            ' because wrapped literal style writes one child element per position.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_list_dep", New Object() {company_id, company_key, department})
            ' Index 0 is cast to DataSet; Nothing passes through as Nothing.
            Return CType(results(0), System.Data.DataSet)
        End Function

        Public Function Beginfensavo_get_machine_list_dep(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start; the three request values are packed in the same order as in the
            ' blocking call.
            Return Me.BeginInvoke("fensavo_get_machine_list_dep", New Object() {company_id, company_key, department}, callback, asyncState)
        End Function

        Public Function Endfensavo_get_machine_list_dep(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the request finishes and rethrows any failure it had.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        Public Overloads Sub fensavo_get_machine_list_depAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String)
            ' Sends Nothing as user state.
            Me.fensavo_get_machine_list_depAsync(company_id, company_key, department, Nothing)
        End Sub

        Public Overloads Sub fensavo_get_machine_list_depAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal userState As Object)
            ' The completion delegate is created once per proxy instance.
            If (Me.fensavo_get_machine_list_depOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_list_depOperationCompleted = AddressOf Me.Onfensavo_get_machine_list_depOperationCompleted
            End If
            ' Finishes through Onfensavo_get_machine_list_depOperationCompleted on the context
            ' captured here.
            Me.InvokeAsync("fensavo_get_machine_list_dep", New Object() {company_id, company_key, department}, Me.fensavo_get_machine_list_depOperationCompleted, userState)
        End Sub

        Private Sub Onfensavo_get_machine_list_depOperationCompleted(ByVal arg As Object)
            ' Skips the event when nothing is subscribed.
            If (Not (Me.fensavo_get_machine_list_depCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The base-class completion values are copied into this operation's own
                ' event-argument type.
                RaiseEvent fensavo_get_machine_list_depCompleted(Me, New fensavo_get_machine_list_depCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Takes eight range bounds in fixed pairs: department, category, zone and machine, each
        ''' given from first and to second. All are String, so swapping two adjacent arguments still
        ''' compiles but sends different bounds; call sites must follow this exact order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_machines", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_machines(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String) As System.Data.DataSet
            ' The ten values are written as ten child elements in this order. The proxy does not
            ' check that a from value sorts before its to value; that, and how empty bounds are
            ' treated, is up to the server.
            Dim results() As Object = Me.Invoke("fensavo_get_machines", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to})
            ' Same index-0 unwrapping as the other operations.
            Return CType(results(0), System.Data.DataSet)
        End Function

        Public Function Beginfensavo_get_machines(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument array must stay identical to the one in the blocking call, or the two
            ' forms would send different requests for the same inputs.
            Return Me.BeginInvoke("fensavo_get_machines", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to}, callback, asyncState)
        End Function

        Public Function Endfensavo_get_machines(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Call once per Begin; it blocks until that request has finished.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        Public Overloads Sub fensavo_get_machinesAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String)
            ' Forwards every bound unchanged, with Nothing as user state.
            Me.fensavo_get_machinesAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, Nothing)
        End Sub

        Public Overloads Sub fensavo_get_machinesAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal userState As Object)
            ' Uses a delegate field separate from the sorted variant below, so completions of the
            ' two operations never mix.
            If (Me.fensavo_get_machinesOperationCompleted Is Nothing) Then
                Me.fensavo_get_machinesOperationCompleted = AddressOf Me.Onfensavo_get_machinesOperationCompleted
            End If
            ' The request body is built from the same ten-value array as the blocking call.
            Me.InvokeAsync("fensavo_get_machines", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to}, Me.fensavo_get_machinesOperationCompleted, userState)
        End Sub

        Private Sub Onfensavo_get_machinesOperationCompleted(ByVal arg As Object)
            ' Raises nothing when the event has no subscribers.
            If (Not (Me.fensavo_get_machinesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the DataSet only through the typed event arguments built here.
                RaiseEvent fensavo_get_machinesCompleted(Me, New fensavo_get_machinesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Same eight bounds as fensavo_get_machines, plus strSort_order as an eleventh, last
        ''' element. The proxy does not restrict which sort strings are allowed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_sorted_machines", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_sorted_machines(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal strSort_order As String) As System.Data.DataSet
            ' strSort_order must stay last in the array to match its place in the signature.
            Dim results() As Object = Me.Invoke("fensavo_get_sorted_machines", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, strSort_order})
            ' Index 0 is cast to DataSet; Nothing passes through.
            Return CType(results(0), System.Data.DataSet)
        End Function

        Public Function Beginfensavo_get_sorted_machines(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal strSort_order As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Mirrors the blocking call's argument array, with callback and asyncState kept apart
            ' from the request values.
            Return Me.BeginInvoke("fensavo_get_sorted_machines", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, strSort_order}, callback, asyncState)
        End Function

        Public Function Endfensavo_get_sorted_machines(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any failure from the request started by Beginfensavo_get_sorted_machines.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        Public Overloads Sub fensavo_get_sorted_machinesAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal strSort_order As String)
            ' Passes every argument through, with Nothing as user state.
            Me.fensavo_get_sorted_machinesAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, strSort_order, Nothing)
        End Sub

        Public Overloads Sub fensavo_get_sorted_machinesAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal strSort_order As String, ByVal userState As Object)
            ' Creates this operation's completion delegate on first use.
            If (Me.fensavo_get_sorted_machinesOperationCompleted Is Nothing) Then
                Me.fensavo_get_sorted_machinesOperationCompleted = AddressOf Me.Onfensavo_get_sorted_machinesOperationCompleted
            End If
            ' Sends the eleven values in signature order; the result arrives through
            ' fensavo_get_sorted_machinesCompleted.
            Me.InvokeAsync("fensavo_get_sorted_machines", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, strSort_order}, Me.fensavo_get_sorted_machinesOperationCompleted, userState)
        End Sub

        Private Sub Onfensavo_get_sorted_machinesOperationCompleted(ByVal arg As Object)
            ' Completion is dropped when no handler is attached.
            If (Not (Me.fensavo_get_sorted_machinesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments carry the result, any error, the cancellation flag and the
                ' caller's state.
                RaiseEvent fensavo_get_sorted_machinesCompleted(Me, New fensavo_get_sorted_machinesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Has the same parameters as fensavo_get_machine_list_dep but a different action and
        ''' wrapper name, so the server treats it as a separate operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_machine_list_dep_2_6_E", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_machine_list_dep_2_6_E(ByVal company_id As String, ByVal company_key As String, ByVal department As String) As System.Data.DataSet
            ' Only the quoted operation name differs from fensavo_get_machine_list_dep; the
            ' argument array has the same three values in the same order.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_list_dep_2_6_E", New Object() {company_id, company_key, department})
            ' Index 0 is cast to DataSet.
            Return CType(results(0), System.Data.DataSet)
        End Function

        Public Function Beginfensavo_get_machine_list_dep_2_6_E(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking form of the same three-value request.
            Return Me.BeginInvoke("fensavo_get_machine_list_dep_2_6_E", New Object() {company_id, company_key, department}, callback, asyncState)
        End Function

        Public Function Endfensavo_get_machine_list_dep_2_6_E(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the request has finished and rethrows its failure, if any.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        Public Overloads Sub fensavo_get_machine_list_dep_2_6_EAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String)
            ' Nothing is passed as user state.
            Me.fensavo_get_machine_list_dep_2_6_EAsync(company_id, company_key, department, Nothing)
        End Sub

        Public Overloads Sub fensavo_get_machine_list_dep_2_6_EAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal userState As Object)
            ' The completion delegate is created on the first async call.
            If (Me.fensavo_get_machine_list_dep_2_6_EOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_list_dep_2_6_EOperationCompleted = AddressOf Me.Onfensavo_get_machine_list_dep_2_6_EOperationCompleted
            End If
            ' The result is reported through fensavo_get_machine_list_dep_2_6_ECompleted.
            Me.InvokeAsync("fensavo_get_machine_list_dep_2_6_E", New Object() {company_id, company_key, department}, Me.fensavo_get_machine_list_dep_2_6_EOperationCompleted, userState)
        End Sub

        Private Sub Onfensavo_get_machine_list_dep_2_6_EOperationCompleted(ByVal arg As Object)
            ' Skips the event when no handler is subscribed.
            If (Not (Me.fensavo_get_machine_list_dep_2_6_ECompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Packages the four completion values for this operation's handlers.
                RaiseEvent fensavo_get_machine_list_dep_2_6_ECompleted(Me, New fensavo_get_machine_list_dep_2_6_ECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The last pair is named machine_id_from and machine_id_to, where fensavo_get_machines
        ''' uses machine_from and machine_to. In wrapped literal style parameter names become
        ''' element names, so the two operations are not interchangeable even when given the same
        ''' values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_machine_list_dep_2_6_I", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_machine_list_dep_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String) As System.Data.DataSet
            ' The ten values go in the same order as the parameters: the four from/to pairs after
            ' the two leading values.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_list_dep_2_6_I", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to})
            ' Index 0 is cast to DataSet.
            Return CType(results(0), System.Data.DataSet)
        End Function

        Public Function Beginfensavo_get_machine_list_dep_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Must carry the same ten values, in the same order, as the blocking call.
            Return Me.BeginInvoke("fensavo_get_machine_list_dep_2_6_I", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to}, callback, asyncState)
        End Function

        Public Function Endfensavo_get_machine_list_dep_2_6_I(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows here any fault raised during the request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        Public Overloads Sub fensavo_get_machine_list_dep_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String)
            ' Sends Nothing as user state.
            Me.fensavo_get_machine_list_dep_2_6_IAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, Nothing)
        End Sub

        Public Overloads Sub fensavo_get_machine_list_dep_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal userState As Object)
            ' Each operation keeps its own lazily created delegate; this one serves only this
            ' operation.
            If (Me.fensavo_get_machine_list_dep_2_6_IOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_list_dep_2_6_IOperationCompleted = AddressOf Me.Onfensavo_get_machine_list_dep_2_6_IOperationCompleted
            End If
            ' Completes through Onfensavo_get_machine_list_dep_2_6_IOperationCompleted.
            Me.InvokeAsync("fensavo_get_machine_list_dep_2_6_I", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to}, Me.fensavo_get_machine_list_dep_2_6_IOperationCompleted, userState)
        End Sub

        Private Sub Onfensavo_get_machine_list_dep_2_6_IOperationCompleted(ByVal arg As Object)
            ' Completion is discarded without subscribers.
            If (Not (Me.fensavo_get_machine_list_dep_2_6_ICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed Completed event with the unchanged base-class values.
                RaiseEvent fensavo_get_machine_list_dep_2_6_ICompleted(Me, New fensavo_get_machine_list_dep_2_6_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Takes the same ten range values as fensavo_get_machine_list_dep_2_6_I plus a Boolean,
        ''' which is boxed into the array and written as an XML boolean element holding true or
        ''' false.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_machine_list_dep_3_0_N", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_machine_list_dep_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal bolSort_by_machine_id As Boolean) As System.Data.DataSet
            ' The Boolean is the eleventh and last element, matching its place in the signature.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_list_dep_3_0_N", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, bolSort_by_machine_id})
            ' Index 0 is cast to DataSet; Nothing passes through.
            Return CType(results(0), System.Data.DataSet)
        End Function

        Public Function Beginfensavo_get_machine_list_dep_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal bolSort_by_machine_id As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same eleven values as the blocking call, followed by callback and asyncState, which
            ' are not sent to the server.
            Return Me.BeginInvoke("fensavo_get_machine_list_dep_3_0_N", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, bolSort_by_machine_id}, callback, asyncState)
        End Function

        Public Function Endfensavo_get_machine_list_dep_3_0_N(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the request has finished and rethrows any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        Public Overloads Sub fensavo_get_machine_list_dep_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal bolSort_by_machine_id As Boolean)
            ' Forwards the sort flag unchanged, with Nothing as user state.
            Me.fensavo_get_machine_list_dep_3_0_NAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, bolSort_by_machine_id, Nothing)
        End Sub

        Public Overloads Sub fensavo_get_machine_list_dep_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal bolSort_by_machine_id As Boolean, ByVal userState As Object)
            ' Fills the delegate field on the first call.
            If (Me.fensavo_get_machine_list_dep_3_0_NOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_list_dep_3_0_NOperationCompleted = AddressOf Me.Onfensavo_get_machine_list_dep_3_0_NOperationCompleted
            End If
            ' The result is reported through fensavo_get_machine_list_dep_3_0_NCompleted on the
            ' captured context.
            Me.InvokeAsync("fensavo_get_machine_list_dep_3_0_N", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, bolSort_by_machine_id}, Me.fensavo_get_machine_list_dep_3_0_NOperationCompleted, userState)
        End Sub

        Private Sub Onfensavo_get_machine_list_dep_3_0_NOperationCompleted(ByVal arg As Object)
            ' No event is raised when nothing is subscribed.
            If (Not (Me.fensavo_get_machine_list_dep_3_0_NCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers should check Error and Cancelled before reading the result.
                RaiseEvent fensavo_get_machine_list_dep_3_0_NCompleted(Me, New fensavo_get_machine_list_dep_3_0_NCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' machine_lines is a single string. Any list format inside it is left to the caller and
        ''' the server, because the proxy sends it unchanged as one element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_machine_in_lines_list", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_machine_in_lines_list(ByVal company_id As String, ByVal company_key As String, ByVal machine_lines As String) As System.Data.DataSet
            ' Sends three values in signature order.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_in_lines_list", New Object() {company_id, company_key, machine_lines})
            ' Index 0 is cast to DataSet.
            Return CType(results(0), System.Data.DataSet)
        End Function

        Public Function Beginfensavo_get_machine_in_lines_list(ByVal company_id As String, ByVal company_key As String, ByVal machine_lines As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of the same request.
            Return Me.BeginInvoke("fensavo_get_machine_in_lines_list", New Object() {company_id, company_key, machine_lines}, callback, asyncState)
        End Function

        Public Function Endfensavo_get_machine_in_lines_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any failure and returns the unwrapped DataSet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        Public Overloads Sub fensavo_get_machine_in_lines_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_lines As String)
            ' Nothing is passed as user state.
            Me.fensavo_get_machine_in_lines_listAsync(company_id, company_key, machine_lines, Nothing)
        End Sub

        Public Overloads Sub fensavo_get_machine_in_lines_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_lines As String, ByVal userState As Object)
            ' The completion delegate is created once per instance.
            If (Me.fensavo_get_machine_in_lines_listOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_in_lines_listOperationCompleted = AddressOf Me.Onfensavo_get_machine_in_lines_listOperationCompleted
            End If
            ' The result arrives through fensavo_get_machine_in_lines_listCompleted.
            Me.InvokeAsync("fensavo_get_machine_in_lines_list", New Object() {company_id, company_key, machine_lines}, Me.fensavo_get_machine_in_lines_listOperationCompleted, userState)
        End Sub

        Private Sub Onfensavo_get_machine_in_lines_listOperationCompleted(ByVal arg As Object)
            ' Skips the event when no handler is attached.
            If (Not (Me.fensavo_get_machine_in_lines_listCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion values on in this operation's event-argument type.
                RaiseEvent fensavo_get_machine_in_lines_listCompleted(Me, New fensavo_get_machine_in_lines_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Takes only the two leading values and is offered here only as a blocking call, so a
        ''' caller on a UI thread waits for the whole round trip.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_order_stop_code_not_order", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_order_stop_code_not_order(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Blocks until the response arrives; a server fault or transport failure is thrown as
            ' an exception instead of a result being returned.
            Dim results() As Object = Me.Invoke("fensavo_get_order_stop_code_not_order", New Object() {company_id, company_key})
            ' Index 0 is cast to DataSet; an empty response gives Nothing, and any other type
            ' throws InvalidCastException.
            Return CType(results(0), System.Data.DataSet)
        End Function

    End Class

End Namespace
