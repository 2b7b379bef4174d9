' Exposes calls to a remote SOAP service as methods on the partial Service1 proxy, built on
' SoapHttpClientProtocol. Each service operation appears in up to three calling styles. A blocking
' method calls Invoke and casts element 0 of the result array. A Begin/End pair wraps BeginInvoke
' and EndInvoke. An event-based Async method wraps InvokeAsync, whose completion runs a private
' On…OperationCompleted handler that raises the matching …Completed event. Each operation keeps
' one completion delegate in an instance field, created on first use and shared by all later
' calls. For every call, the operation name string, its SOAP attribute and the order of the
' argument array must agree, or the request reaches the wrong element or operation.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Starts the call without blocking. The outcome arrives through the
    ''' fensavo_quick_touch_get_stop_reasons_by_machineCompleted event, which gets userState back
    ''' unchanged.
    ''' </summary>
    Public Overloads Sub fensavo_quick_touch_get_stop_reasons_by_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strStop_category As String, ByVal userState As Object)
        ' The completion delegate is created on first use and reused for every later call of this
        ' operation. All calls share one handler and can be told apart only by userState.
        If (Me.fensavo_quick_touch_get_stop_reasons_by_machineOperationCompleted Is Nothing) Then
            Me.fensavo_quick_touch_get_stop_reasons_by_machineOperationCompleted = AddressOf Me.Onfensavo_quick_touch_get_stop_reasons_by_machineOperationCompleted
        End If
        ' InvokeAsync returns at once. The array order fixes the request's child elements, so
        ' strMachine_id goes out third and strStop_category fourth. The name string is how
        ' InvokeAsync finds the client method whose SOAP attribute describes this operation.
        Me.InvokeAsync("fensavo_quick_touch_get_stop_reasons_by_machine", New Object() {company_id, company_key, strMachine_id, strStop_category}, Me.fensavo_quick_touch_get_stop_reasons_by_machineOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' InvokeAsync posts this callback through the synchronization context captured when the call
    ''' started. In a UI application the handlers therefore run on the thread that called the Async
    ''' method.
    ''' </summary>
    Private Sub Onfensavo_quick_touch_get_stop_reasons_by_machineOperationCompleted(ByVal arg As Object)
        ' Is binds tighter than Not, so this reads Not (field Is Nothing). The event args are
        ' built and the event raised only while a handler is attached. A call that completes with
        ' no handler is dropped, including any error it carried.
        If (Not (Me.fensavo_quick_touch_get_stop_reasons_by_machineCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands this callback an InvokeCompletedEventArgs. Error holds the
            ' exception from a failed call instead of it being thrown, and Cancelled is set when
            ' the call was cancelled.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied one for one into the operation's
            ' own args type. A handler therefore gets back the same userState object that was
            ' passed to the Async call, and can match the completion to its request.
            RaiseEvent fensavo_quick_touch_get_stop_reasons_by_machineCompleted(Me, New fensavo_quick_touch_get_stop_reasons_by_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' With Literal use and Wrapped style, the request body is one element named after the
    ''' operation in RequestNamespace. It holds one child element per parameter, named after that
    ''' parameter, so renaming a parameter here changes what the service receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/create_material_corrections", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function create_material_corrections(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal card_no As Integer) As Boolean
        ' Invoke looks up the client method by this name through reflection to read its SOAP
        ' attribute, so the string must stay equal to the method's own name. The array must list
        ' the arguments in the method's parameter order.
        Dim results() As Object = Me.Invoke("create_material_corrections", New Object() {company_id, company_key, p_order, card_no})
        ' Invoke throws on a SOAP fault or transport failure, so reaching this line means a
        ' response was read. results(0) holds the return value, and CType turns a Nothing there
        ' into False.
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' Pairs with Endcreate_material_corrections. The call's outcome, including any fault, is only
    ''' seen once End is called with the IAsyncResult returned here.
    ''' </summary>
    Public Function Begincreate_material_corrections(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal card_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The callback is called directly when the call finishes. It is not posted through the
        ' synchronization context that InvokeAsync uses, so UI code must marshal back to its own
        ' thread. asyncState comes back as AsyncState on the returned IAsyncResult.
        Return Me.BeginInvoke("create_material_corrections", New Object() {company_id, company_key, p_order, card_no}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Blocks until the call started by Begincreate_material_corrections has finished, if it has
    ''' not already. It then converts element 0 exactly as the blocking method does, so all three
    ''' styles give the same value for the same reply.
    ''' </summary>
    Public Function Endcreate_material_corrections(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' EndInvoke rethrows any exception the call raised. It must receive the IAsyncResult from
        ' the matching Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' A boxed True gives True, and both a boxed False and a missing value give False. A False
        ' result alone cannot show which of the two the service sent.
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' Passing Nothing as userState leaves the completion with no token to tell overlapping calls
    ''' of this operation apart.
    ''' </summary>
    Public Overloads Sub create_material_correctionsAsync(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal card_no As Integer)
        Me.create_material_correctionsAsync(company_id, company_key, p_order, card_no, Nothing)
    End Sub

    ''' <summary>
    ''' The shorter overload forwards here. userState is also the key CancelAsync on this client
    ''' uses to pick the pending call to cancel, so any call that may be cancelled needs its own
    ''' state object.
    ''' </summary>
    Public Overloads Sub create_material_correctionsAsync(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal card_no As Integer, ByVal userState As Object)
        ' Creating the delegate only once saves allocating a new one on every call. Each pending
        ' InvokeAsync already holds the reference it was given, so calls in flight are unaffected
        ' by this field.
        If (Me.create_material_correctionsOperationCompleted Is Nothing) Then
            Me.create_material_correctionsOperationCompleted = AddressOf Me.Oncreate_material_correctionsOperationCompleted
        End If
        ' p_order and card_no are Integer here, so they go on the wire as integers. The other
        ' operations send card_no as a String, so the two forms are not interchangeable.
        Me.InvokeAsync("create_material_corrections", New Object() {company_id, company_key, p_order, card_no}, Me.create_material_correctionsOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs once for each finished call of this operation, whether it succeeded, failed with a
    ''' fault or transport error, or was cancelled.
    ''' </summary>
    Private Sub Oncreate_material_correctionsOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the Boolean reply is discarded and a failure is never reported
        ' anywhere.
        If (Not (Me.create_material_correctionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array goes to the args constructor, not just element 0, and no
            ' cast to Boolean happens at this point.
            RaiseEvent create_material_correctionsCompleted(Me, New create_material_correctionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The generic stop reasons operation sends stop_category as text and choice as an integer
    ''' element. Both are passed through as given, and the service alone decides what a given choice
    ''' value selects.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_quick_touch_get_generic_stop_reasons", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_quick_touch_get_generic_stop_reasons(ByVal company_id As String, ByVal company_key As String, ByVal stop_category As String, ByVal choice As Integer) As System.Data.DataSet
        ' With company "C1", key "K1", category "A" and choice 2, the array is {"C1", "K1", "A",
        ' 2}. It becomes four child elements in that order under the operation's wrapper element,
        ' with choice written as an integer.
        Dim results() As Object = Me.Invoke("fensavo_quick_touch_get_generic_stop_reasons", New Object() {company_id, company_key, stop_category, choice})
        ' A Nothing result passes through CType as Nothing, so callers check the DataSet before
        ' reading its tables.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Returns at once with an IAsyncResult. The caller must keep it and pass it to the matching
    ''' End method, which is where the DataSet, or the exception from a failed call, comes back.
    ''' </summary>
    Public Function Beginfensavo_quick_touch_get_generic_stop_reasons(ByVal company_id As String, ByVal company_key As String, ByVal stop_category As String, ByVal choice As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_quick_touch_get_generic_stop_reasons", New Object() {company_id, company_key, stop_category, choice}, callback, asyncState)
    End Function

    ''' <summary>
    ''' The IAsyncResult must come from this operation's Begin method. EndInvoke completes only that
    ''' call, and the cast below expects a DataSet in element 0.
    ''' </summary>
    Public Function Endfensavo_quick_touch_get_generic_stop_reasons(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards to the full overload with Nothing as userState, so overlapping calls of this
    ''' operation all reach the Completed handler with no state to tell them apart.
    ''' </summary>
    Public Overloads Sub fensavo_quick_touch_get_generic_stop_reasonsAsync(ByVal company_id As String, ByVal company_key As String, ByVal stop_category As String, ByVal choice As Integer)
        Me.fensavo_quick_touch_get_generic_stop_reasonsAsync(company_id, company_key, stop_category, choice, Nothing)
    End Sub

    Public Overloads Sub fensavo_quick_touch_get_generic_stop_reasonsAsync(ByVal company_id As String, ByVal company_key As String, ByVal stop_category As String, ByVal choice As Integer, ByVal userState As Object)
        If (Me.fensavo_quick_touch_get_generic_stop_reasonsOperationCompleted Is Nothing) Then
            Me.fensavo_quick_touch_get_generic_stop_reasonsOperationCompleted = AddressOf Me.Onfensavo_quick_touch_get_generic_stop_reasonsOperationCompleted
        End If
        ' Uses the same operation name and argument order as the blocking and Begin methods, so
        ' one service operation serves all three calling styles.
        Me.InvokeAsync("fensavo_quick_touch_get_generic_stop_reasons", New Object() {company_id, company_key, stop_category, choice}, Me.fensavo_quick_touch_get_generic_stop_reasonsOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_quick_touch_get_generic_stop_reasonsOperationCompleted(ByVal arg As Object)
        ' Visual Basic backs each event with a hidden field named after the event plus "Event".
        ' This check reads that field to see whether anyone is subscribed before building any
        ' args.
        If (Not (Me.fensavo_quick_touch_get_generic_stop_reasonsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' RaiseEvent calls the attached handlers in turn on the thread running this callback.
            ' An exception thrown by a handler propagates out of the completion callback.
            RaiseEvent fensavo_quick_touch_get_generic_stop_reasonsCompleted(Me, New fensavo_quick_touch_get_generic_stop_reasonsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The two literals are joined only to fit the line. They form one constant with no space, and
    ''' the joined value must still equal the service's SOAPAction exactly.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_quicktouch_get_machine_bound_stop_rea" & _
        "son_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_quicktouch_get_machine_bound_stop_reason_list(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
        ' Besides the company pair, machine_id is the only value sent. An empty or Nothing
        ' machine_id goes out as it is, and whatever the service returns for it is passed straight
        ' back.
        Dim results() As Object = Me.Invoke("fensavo_quicktouch_get_machine_bound_stop_reason_list", New Object() {company_id, company_key, machine_id})
        ' A Nothing DataSet is returned unchanged, as for the other DataSet operations.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Three data arguments plus callback and asyncState. The state object is returned as
    ''' AsyncState on the IAsyncResult and is visible inside the callback.
    ''' </summary>
    Public Function Beginfensavo_quicktouch_get_machine_bound_stop_reason_list(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_quicktouch_get_machine_bound_stop_reason_list", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Pairs only with the Begin method of the machine-bound stop reason list. A failed call throws
    ''' from EndInvoke before the cast is reached.
    ''' </summary>
    Public Function Endfensavo_quicktouch_get_machine_bound_stop_reason_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_quicktouch_get_machine_bound_stop_reason_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_quicktouch_get_machine_bound_stop_reason_listAsync(company_id, company_key, machine_id, Nothing)
    End Sub

    Public Overloads Sub fensavo_quicktouch_get_machine_bound_stop_reason_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_quicktouch_get_machine_bound_stop_reason_listOperationCompleted Is Nothing) Then
            Me.fensavo_quicktouch_get_machine_bound_stop_reason_listOperationCompleted = AddressOf Me.Onfensavo_quicktouch_get_machine_bound_stop_reason_listOperationCompleted
        End If
        ' The array has three elements, matching the three parameters. If the service operation
        ' gains a parameter, this array, the Begin array and the blocking array must all change
        ' together, in the same order.
        Me.InvokeAsync("fensavo_quicktouch_get_machine_bound_stop_reason_list", New Object() {company_id, company_key, machine_id}, Me.fensavo_quicktouch_get_machine_bound_stop_reason_listOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_quicktouch_get_machine_bound_stop_reason_listOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_quicktouch_get_machine_bound_stop_reason_listCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers read the DataSet from the args they receive. If Error is set, the Results
            ' array may not hold a usable value, so a handler should check Error first.
            RaiseEvent fensavo_quicktouch_get_machine_bound_stop_reason_listCompleted(Me, New fensavo_quicktouch_get_machine_bound_stop_reason_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The internal activities termination operation sends only the company pair, so the request
    ''' body holds just two child elements. Its reply is read as a DataSet, like the read operations
    ''' in this file.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_terminate_internal_activities", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_terminate_internal_activities(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Every operation sends company_id and company_key as its first two parameters. They are
        ' passed on as given, with no checks in this client.
        Dim results() As Object = Me.Invoke("fensavo_terminate_internal_activities", New Object() {company_id, company_key})
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Function Beginfensavo_terminate_internal_activities(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' BeginInvoke starts the request and returns. The two-element array must match the
        ' blocking method's array, because both serialize against the same operation description.
        Return Me.BeginInvoke("fensavo_terminate_internal_activities", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    Public Function Endfensavo_terminate_internal_activities(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks if the termination call is still running. EndInvoke rethrows any fault here,
        ' before anything is cast.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_terminate_internal_activitiesAsync(ByVal company_id As String, ByVal company_key As String)
        ' Passes Nothing as userState. Two overlapping termination calls made this way cannot be
        ' told apart when they complete.
        Me.fensavo_terminate_internal_activitiesAsync(company_id, company_key, Nothing)
    End Sub

    Public Overloads Sub fensavo_terminate_internal_activitiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Same create-once rule for this operation's delegate. The field stays Nothing until the
        ' first event-based call of the operation.
        If (Me.fensavo_terminate_internal_activitiesOperationCompleted Is Nothing) Then
            Me.fensavo_terminate_internal_activitiesOperationCompleted = AddressOf Me.Onfensavo_terminate_internal_activitiesOperationCompleted
        End If
        Me.InvokeAsync("fensavo_terminate_internal_activities", New Object() {company_id, company_key}, Me.fensavo_terminate_internal_activitiesOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_terminate_internal_activitiesOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_terminate_internal_activitiesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The reply is handed to subscribers without any check of its contents. An empty or
            ' Nothing DataSet reaches them as it was received.
            RaiseEvent fensavo_terminate_internal_activitiesCompleted(Me, New fensavo_terminate_internal_activitiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The attribute spans two lines through the trailing line continuation. The named arguments on
    ''' the next line still belong to this one attribute, and the action string is the single
    ''' literal on the first line.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_company_with_internal_activities", _
        RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_company_with_internal_activities(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Sends the company pair under the operation name. Invoke throws on any fault, so a return
        ' from this line means a reply was read.
        Dim results() As Object = Me.Invoke("fensavo_get_company_with_internal_activities", New Object() {company_id, company_key})
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_company_with_internal_activities(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same two-element array as the blocking call. The callback and asyncState are handled by
        ' BeginInvoke, not sent to the service.
        Return Me.BeginInvoke("fensavo_get_company_with_internal_activities", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_company_with_internal_activities(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Must receive the IAsyncResult from the matching Begin call for this operation, not from
        ' another operation's Begin method.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_company_with_internal_activitiesAsync(ByVal company_id As String, ByVal company_key As String)
        ' Forwards with Nothing as userState.
        Me.fensavo_get_company_with_internal_activitiesAsync(company_id, company_key, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_company_with_internal_activitiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_company_with_internal_activitiesOperationCompleted Is Nothing) Then
            Me.fensavo_get_company_with_internal_activitiesOperationCompleted = AddressOf Me.Onfensavo_get_company_with_internal_activitiesOperationCompleted
        End If
        ' The shared completion delegate routes the result to the handler for the
        ' company-with-internal-activities event.
        Me.InvokeAsync("fensavo_get_company_with_internal_activities", New Object() {company_id, company_key}, Me.fensavo_get_company_with_internal_activitiesOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_company_with_internal_activitiesOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_company_with_internal_activitiesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The args pass Results along unconverted, so no DataSet cast happens in this handler.
            RaiseEvent fensavo_get_company_with_internal_activitiesCompleted(Me, New fensavo_get_company_with_internal_activitiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' This is the one operation in this file whose reply is plain text. wo_nr goes out as a
    ''' String, and the reply is read as a single string value instead of a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_Monitor_TO_text", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_Monitor_TO_text(ByVal company_id As String, ByVal company_key As String, ByVal wo_nr As String) As String
        ' With wo_nr "100", the array is {company_id, company_key, "100"}, and the request carries
        ' wo_nr as text exactly as given.
        Dim results() As Object = Me.Invoke("fensavo_get_Monitor_TO_text", New Object() {company_id, company_key, wo_nr})
        ' The text is returned as received, so a Nothing or empty String reaches the caller
        ' unchanged.
        Return CType(results(0), String)
    End Function

    Public Function Beginfensavo_get_Monitor_TO_text(ByVal company_id As String, ByVal company_key As String, ByVal wo_nr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin form sends the same three values in the same order as the blocking method.
        Return Me.BeginInvoke("fensavo_get_Monitor_TO_text", New Object() {company_id, company_key, wo_nr}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_Monitor_TO_text(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same cast as the blocking form. For the same reply, the blocking, Begin/End and
        ' event-based forms all yield the same string or Nothing.
        Return CType(results(0), String)
    End Function

    Public Overloads Sub fensavo_get_Monitor_TO_textAsync(ByVal company_id As String, ByVal company_key As String, ByVal wo_nr As String)
        ' Forwards with Nothing as userState, so concurrent text requests for different work
        ' orders cannot be matched to their replies by state.
        Me.fensavo_get_Monitor_TO_textAsync(company_id, company_key, wo_nr, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_Monitor_TO_textAsync(ByVal company_id As String, ByVal company_key As String, ByVal wo_nr As String, ByVal userState As Object)
        If (Me.fensavo_get_Monitor_TO_textOperationCompleted Is Nothing) Then
            Me.fensavo_get_Monitor_TO_textOperationCompleted = AddressOf Me.Onfensavo_get_Monitor_TO_textOperationCompleted
        End If
        ' The order company_id, company_key, wo_nr matches the blocking method. Any other order
        ' would send wo_nr under the wrong element name.
        Me.InvokeAsync("fensavo_get_Monitor_TO_text", New Object() {company_id, company_key, wo_nr}, Me.fensavo_get_Monitor_TO_textOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_Monitor_TO_textOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_Monitor_TO_textCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The string reply stays inside the Results array at this point. Only the args type
            ' receives it.
            RaiseEvent fensavo_get_Monitor_TO_textCompleted(Me, New fensavo_get_Monitor_TO_textCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Seven parameters, the most of any operation in this file. choice is the only Integer among
    ''' them, and the other six go out as text.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_all_stop_reason_15_2_37", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_all_stop_reason_15_2_37(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason As String) As System.Data.DataSet
        ' start_date and stop_date travel as plain strings in whatever format the caller supplies.
        ' No parsing or culture conversion happens here, so matching the service's expected format
        ' is left to the caller.
        Dim results() As Object = Me.Invoke("fensavo_get_all_stop_reason_15_2_37", New Object() {company_id, company_key, choice, machine_id, start_date, stop_date, stop_reason})
        ' The DataSet is returned as deserialized, with no filtering by date or stop reason on
        ' this side.
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_all_stop_reason_15_2_37(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The seven arguments must stay in the same order as in the synchronous method, since both
        ' map onto the same service operation.
        Return Me.BeginInvoke("fensavo_get_all_stop_reason_15_2_37", New Object() {company_id, company_key, choice, machine_id, start_date, stop_date, stop_reason}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_all_stop_reason_15_2_37(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke must get the IAsyncResult from the Begin method above. Any fault from the
        ' seven-argument call surfaces here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_all_stop_reason_15_2_37Async(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason As String)
        ' Forwards all seven values unchanged and adds Nothing for userState.
        Me.fensavo_get_all_stop_reason_15_2_37Async(company_id, company_key, choice, machine_id, start_date, stop_date, stop_reason, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_all_stop_reason_15_2_37Async(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason As String, ByVal userState As Object)
        ' Same create-once rule for the delegate used by the seven-argument operation.
        If (Me.fensavo_get_all_stop_reason_15_2_37OperationCompleted Is Nothing) Then
            Me.fensavo_get_all_stop_reason_15_2_37OperationCompleted = AddressOf Me.Onfensavo_get_all_stop_reason_15_2_37OperationCompleted
        End If
        ' Same argument order as the synchronous call; the shared completion delegate raises
        ' fensavo_get_all_stop_reason_15_2_37Completed.
        Me.InvokeAsync("fensavo_get_all_stop_reason_15_2_37", New Object() {company_id, company_key, choice, machine_id, start_date, stop_date, stop_reason}, Me.fensavo_get_all_stop_reason_15_2_37OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_all_stop_reason_15_2_37OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_all_stop_reason_15_2_37CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Each completed call raises the event once with a fresh args object built from that
            ' call's results.
            RaiseEvent fensavo_get_all_stop_reason_15_2_37Completed(Me, New fensavo_get_all_stop_reason_15_2_37CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Company settings take only the company pair and come back as a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_company_settings", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_company_settings(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' The two-element array serializes as company_id then company_key under the operation's
        ' wrapper element.
        Dim results() As Object = Me.Invoke("fensavo_get_company_settings", New Object() {company_id, company_key})
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_company_settings(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same two arguments as the blocking call. The IAsyncResult returned here is the only
        ' handle to the pending request.
        Return Me.BeginInvoke("fensavo_get_company_settings", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_company_settings(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks if the settings call has not finished yet, and rethrows any failure from it.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_company_settingsAsync(ByVal company_id As String, ByVal company_key As String)
        ' Forwards with Nothing as userState.
        Me.fensavo_get_company_settingsAsync(company_id, company_key, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_company_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_company_settingsOperationCompleted Is Nothing) Then
            Me.fensavo_get_company_settingsOperationCompleted = AddressOf Me.Onfensavo_get_company_settingsOperationCompleted
        End If
        ' The company-settings event is raised through the shared delegate once this call
        ' completes.
        Me.InvokeAsync("fensavo_get_company_settings", New Object() {company_id, company_key}, Me.fensavo_get_company_settingsOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_company_settingsOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_company_settingsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' If no handler is attached, the check above drops the settings DataSet and any error
            ' before this line is reached.
            RaiseEvent fensavo_get_company_settingsCompleted(Me, New fensavo_get_company_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' In the card history operation, card_no is text. A card value such as "0042" therefore keeps
    ''' its leading zeros on the wire, which an Integer parameter would not.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_card_history", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_card_history(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String) As System.Data.DataSet
        ' Here card_no is sent before machine_id, while the process-value operations send
        ' machine_id first. Each array must follow its own method's signature, not a shared order.
        Dim results() As Object = Me.Invoke("fensavo_get_card_history", New Object() {company_id, company_key, card_no, machine_id})
        ' The history DataSet is returned as received, and a Nothing reply stays Nothing.
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_card_history(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The order card_no then machine_id must match the blocking call. Swapping them would send
        ' each value under the other's element name, and the service would get no error to show
        ' it.
        Return Me.BeginInvoke("fensavo_get_card_history", New Object() {company_id, company_key, card_no, machine_id}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_card_history(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same cast as the blocking method, applied after EndInvoke has rethrown any failure.
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_card_historyAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String)
        ' Forwards with Nothing as userState.
        Me.fensavo_get_card_historyAsync(company_id, company_key, card_no, machine_id, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_card_historyAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_get_card_historyOperationCompleted Is Nothing) Then
            Me.fensavo_get_card_historyOperationCompleted = AddressOf Me.Onfensavo_get_card_historyOperationCompleted
        End If
        ' Keeps the card_no-then-machine_id order of this operation's own signature.
        Me.InvokeAsync("fensavo_get_card_history", New Object() {company_id, company_key, card_no, machine_id}, Me.fensavo_get_card_historyOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_card_historyOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_card_historyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The history result reaches subscribers through this operation's args type, together
            ' with the caller's userState.
            RaiseEvent fensavo_get_card_historyCompleted(Me, New fensavo_get_card_historyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The display process values operation takes machine_id then card_no, both as text.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_process_values_for_display", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_process_values_for_display(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String) As System.Data.DataSet
        ' machine_id comes before card_no here, the reverse of fensavo_get_card_history.
        Dim results() As Object = Me.Invoke("fensavo_get_process_values_for_display", New Object() {company_id, company_key, machine_id, card_no})
        ' A Nothing reply passes through the cast unchanged, so callers must check it before
        ' reading any table.
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_process_values_for_display(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Keeps the machine_id-then-card_no order here as well. This order is the reverse of the
        ' card history calls.
        Return Me.BeginInvoke("fensavo_get_process_values_for_display", New Object() {company_id, company_key, machine_id, card_no}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_process_values_for_display(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Blocks until the matching Begin call finishes, then casts element 0 to a DataSet.
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_process_values_for_displayAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String)
        ' Forwards with Nothing as userState.
        Me.fensavo_get_process_values_for_displayAsync(company_id, company_key, machine_id, card_no, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_process_values_for_displayAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal userState As Object)
        If (Me.fensavo_get_process_values_for_displayOperationCompleted Is Nothing) Then
            Me.fensavo_get_process_values_for_displayOperationCompleted = AddressOf Me.Onfensavo_get_process_values_for_displayOperationCompleted
        End If
        ' The array order matches the blocking method, so the two styles serialize identically.
        Me.InvokeAsync("fensavo_get_process_values_for_display", New Object() {company_id, company_key, machine_id, card_no}, Me.fensavo_get_process_values_for_displayOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_process_values_for_displayOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_process_values_for_displayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the display-values event with the copied Results, Error, Cancelled and
            ' UserState.
            RaiseEvent fensavo_get_process_values_for_displayCompleted(Me, New fensavo_get_process_values_for_displayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Invoke finds this method by its full name, _3_0 suffix included. Since the parameters match
    ''' the display process values method, dropping the suffix from the name string would call that
    ''' other operation with the same arguments and give no error to show the mix-up.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_process_values_for_display_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_process_values_for_display_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String) As System.Data.DataSet
        ' The parameters match fensavo_get_process_values_for_display, but the SOAP action
        ' differs, so the service treats this as a separate operation.
        Dim results() As Object = Me.Invoke("fensavo_get_process_values_for_display_3_0", New Object() {company_id, company_key, machine_id, card_no})
        ' As with the other DataSet operations, a Nothing result is passed through unchanged.
        Return CType(results(0), System.Data.DataSet)
    End Function

End Class
