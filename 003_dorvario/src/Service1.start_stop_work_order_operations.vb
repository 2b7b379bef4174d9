' Wraps a group of SOAP operations on one remote web service that start work orders, stop them,
' and attach extra data to a started order. Each operation is offered three ways: a blocking call,
' a Begin/End pair, and an event-based Async call. Every form packs its arguments into an object
' array, in the same order as its parameter list, and passes it with the operation name to the
' SoapHttpClientProtocol base class. The base class serializes a wrapped literal request and
' parses the reply. The blocking and End forms read the single return value from slot 0 of the
' result array. The event-based form creates one completion delegate per operation on first use,
' keeps it in a field shared by later calls, and raises the operation's Completed event only when
' a handler is attached.
Imports System.Web.Services
Imports System.ComponentModel
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Does the work for the 16_1_80 event-based call. The userState goes with the request and
    ''' comes back in the Completed event args, so a caller with several calls in flight can match
    ''' each result to its request.
    ''' </summary>
    Public Overloads Sub fensavo_start_work_order_16_1_80Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean, ByVal userState As Object)
        ' The delegate field starts as Nothing and is filled only on the first call. Later calls
        ' on this instance reuse the same delegate instead of allocating one each time.
        If (Me.fensavo_start_work_order_16_1_80OperationCompleted Is Nothing) Then
            Me.fensavo_start_work_order_16_1_80OperationCompleted = AddressOf Me.Onfensavo_start_work_order_16_1_80OperationCompleted
        End If
        ' InvokeAsync returns at once; the base class runs the HTTP exchange and later calls the
        ' delegate. The array is matched by position against the proxy method with this name, so
        ' its order must follow that method's parameters exactly.
        Me.InvokeAsync("fensavo_start_work_order_16_1_80", New Object() {company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart}, Me.fensavo_start_work_order_16_1_80OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' The base class creates an async operation when InvokeAsync is called and posts this callback
    ''' through it. On a UI thread that means subscribers run on the thread that started the call.
    ''' </summary>
    Private Sub Onfensavo_start_work_order_16_1_80OperationCompleted(ByVal arg As Object)
        ' The hidden backing field of the Completed event is Nothing when no handler is
        ' subscribed. In that case the reply is discarded without notice, including any error or
        ' cancellation.
        If (Not (Me.fensavo_start_work_order_16_1_80CompletedEvent) Is Nothing) Then
            ' The base class hands this callback an InvokeCompletedEventArgs typed as Object. The
            ' cast recovers its Results array, Error, Cancelled flag and UserState.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are forwarded unchanged beside the results, so a subscriber must
            ' check them before it relies on the returned value.
            RaiseEvent fensavo_start_work_order_16_1_80Completed(Me, New fensavo_start_work_order_16_1_80CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Blocking call for 16_1_81. The attribute fixes the SOAP action and the namespaces of the
    ''' request and response elements. With the Wrapped style, each argument becomes a child element
    ''' of one element named after the operation, so renaming a parameter changes the XML the server
    ''' receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_start_work_order_16_1_81", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_start_work_order_16_1_81(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean) As String
        ' Invoke finds this method by the name given, serializes the array against its parameter
        ' list, and blocks until the HTTP reply arrives. A SOAP fault comes out of this call as an
        ' exception, not as a return value.
        Dim results() As Object = Me.Invoke("fensavo_start_work_order_16_1_81", New Object() {company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart})
        ' Slot 0 holds the return value, and it is the only slot because there are no ByRef
        ' parameters. If that slot is Nothing, CType to String passes Nothing through to the
        ' caller.
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Starts the same request without blocking. The callback runs when the reply is in, and
    ''' asyncState becomes IAsyncResult.AsyncState. The returned IAsyncResult must be kept and
    ''' passed to Endfensavo_start_work_order_16_1_81 on this same instance.
    ''' </summary>
    Public Function Beginfensavo_start_work_order_16_1_81(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_start_work_order_16_1_81", New Object() {company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart}, callback, asyncState)
    End Function

    ''' <summary>
    ''' EndInvoke waits if the request is still running, then returns the result array or rethrows
    ''' any fault raised during the call.
    ''' </summary>
    Public Function Endfensavo_start_work_order_16_1_81(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The conversion matches the blocking form, so both paths give callers the same String for
        ' the same reply.
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Convenience overload that passes Nothing as userState. With a Nothing state, Completed
    ''' handlers cannot tell overlapping calls to this operation apart.
    ''' </summary>
    Public Overloads Sub fensavo_start_work_order_16_1_81Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean)
        Me.fensavo_start_work_order_16_1_81Async(company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart, Nothing)
    End Sub

    ''' <summary>
    ''' Results of this overload arrive only through fensavo_start_work_order_16_1_81Completed.
    ''' Handlers on the other operations' events are not raised for it.
    ''' </summary>
    Public Overloads Sub fensavo_start_work_order_16_1_81Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean, ByVal userState As Object)
        If (Me.fensavo_start_work_order_16_1_81OperationCompleted Is Nothing) Then
            Me.fensavo_start_work_order_16_1_81OperationCompleted = AddressOf Me.Onfensavo_start_work_order_16_1_81OperationCompleted
        End If
        ' The operation name is a plain string checked at run time, not compile time. It must
        ' match the proxy method and attribute above, or the base class cannot find the method to
        ' serialize against.
        Me.InvokeAsync("fensavo_start_work_order_16_1_81", New Object() {company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart}, Me.fensavo_start_work_order_16_1_81OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_start_work_order_16_1_81OperationCompleted(ByVal arg As Object)
        ' The null test on the backing field means unsubscribing every handler between the request
        ' and the reply silently drops that reply.
        If (Not (Me.fensavo_start_work_order_16_1_81CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_start_work_order_16_1_81Completed(Me, New fensavo_start_work_order_16_1_81CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Blocking call for 16_1_117, with the same nine parameters as the other start variants in
    ''' this class. Only the operation name and SOAP action differ, and that name selects which
    ''' server-side operation runs.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_start_work_order_16_1_117", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_start_work_order_16_1_117(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean) As String
        ' For example, arguments ("c1", "k1", "w1", "u1", "a1", True, "S", False, False) build a
        ' nine-slot array. Slot 5 is start_order_by_part = True and slots 7 and 8 are the two
        ' trailing flags, both False.
        Dim results() As Object = Me.Invoke("fensavo_start_work_order_16_1_117", New Object() {company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart})
        ' The returned String is whatever the server put in its response element. No parsing or
        ' checking is done here, so callers interpret it themselves.
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Uses the same argument order as the blocking form. A different order here would make the
    ''' Begin/End path send different XML for identical inputs.
    ''' </summary>
    Public Function Beginfensavo_start_work_order_16_1_117(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_start_work_order_16_1_117", New Object() {company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Must receive the IAsyncResult from Beginfensavo_start_work_order_16_1_117 on this instance.
    ''' Faults from the request are rethrown here, not in Begin.
    ''' </summary>
    Public Function Endfensavo_start_work_order_16_1_117(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function

    Public Overloads Sub fensavo_start_work_order_16_1_117Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean)
        ' Forwards to the userState overload with Nothing, so both overloads share one delegate
        ' field and one completion path.
        Me.fensavo_start_work_order_16_1_117Async(company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart, Nothing)
    End Sub

    Public Overloads Sub fensavo_start_work_order_16_1_117Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean, ByVal userState As Object)
        ' The first-use check runs on the calling thread. Two threads starting this call at once
        ' on one instance could both assign the field, but they would assign equivalent delegates.
        If (Me.fensavo_start_work_order_16_1_117OperationCompleted Is Nothing) Then
            Me.fensavo_start_work_order_16_1_117OperationCompleted = AddressOf Me.Onfensavo_start_work_order_16_1_117OperationCompleted
        End If
        ' Completion is reported only through the event, which is never raised when it has no
        ' handlers, so there is no return value to inspect here.
        Me.InvokeAsync("fensavo_start_work_order_16_1_117", New Object() {company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart}, Me.fensavo_start_work_order_16_1_117OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_start_work_order_16_1_117OperationCompleted(ByVal arg As Object)
        ' Cancelled and Error are forwarded, but only when someone is listening.
        If (Not (Me.fensavo_start_work_order_16_1_117CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_start_work_order_16_1_117Completed(Me, New fensavo_start_work_order_16_1_117CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Blocking call for 16_1_121. Like every blocking form here, it holds the calling thread for
    ''' the whole HTTP round trip, subject to the base class's Timeout setting.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_start_work_order_16_1_121", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_start_work_order_16_1_121(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean) As String
        ' The array is built fresh on each call, so separate calls on one instance never share
        ' argument storage.
        Dim results() As Object = Me.Invoke("fensavo_start_work_order_16_1_121", New Object() {company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart})
        ' Reads only slot 0. With the Wrapped style the response element holds a single result
        ' child, which the base class puts there.
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' The callback is not moved onto the caller's context. Code in it that touches UI state has to
    ''' marshal back itself, unlike the event-based Async form.
    ''' </summary>
    Public Function Beginfensavo_start_work_order_16_1_121(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_start_work_order_16_1_121", New Object() {company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart}, callback, asyncState)
    End Function

    ''' <summary>
    ''' A second End call with the same IAsyncResult is not something this code guards against.
    ''' Callers should end each Begin exactly once.
    ''' </summary>
    Public Function Endfensavo_start_work_order_16_1_121(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function

    Public Overloads Sub fensavo_start_work_order_16_1_121Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean)
        ' Nothing as userState still produces a Completed event; its UserState property is simply
        ' Nothing.
        Me.fensavo_start_work_order_16_1_121Async(company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart, Nothing)
    End Sub

    Public Overloads Sub fensavo_start_work_order_16_1_121Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean, ByVal userState As Object)
        ' Each operation has its own delegate field. Sharing one across operations would send
        ' results to the wrong Completed event.
        If (Me.fensavo_start_work_order_16_1_121OperationCompleted Is Nothing) Then
            Me.fensavo_start_work_order_16_1_121OperationCompleted = AddressOf Me.Onfensavo_start_work_order_16_1_121OperationCompleted
        End If
        ' Passes the same nine arguments as the blocking call, so the server cannot tell from the
        ' request which calling form was used.
        Me.InvokeAsync("fensavo_start_work_order_16_1_121", New Object() {company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart}, Me.fensavo_start_work_order_16_1_121OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_start_work_order_16_1_121OperationCompleted(ByVal arg As Object)
        ' If no handler is attached, the completed result is simply discarded.
        If (Not (Me.fensavo_start_work_order_16_1_121CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_start_work_order_16_1_121Completed(Me, New fensavo_start_work_order_16_1_121CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Blocking call for 16_1_123, the last nine-argument start variant in this class. It shares
    ''' its parameter list with the 16_1_80, 16_1_81, 16_1_117 and 16_1_121 variants.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_start_work_order_16_1_123", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_start_work_order_16_1_123(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean) As String
        ' An exception here can come from the transport (connection, timeout, HTTP status) or from
        ' a SOAP fault returned by the server. Both surface from Invoke.
        Dim results() As Object = Me.Invoke("fensavo_start_work_order_16_1_123", New Object() {company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart})
        ' The cast is CType, not a parse. A String already in slot 0 is returned as is.
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' The asyncState passed here is separate from the userState of the event-based overloads. It
    ''' is only returned on the IAsyncResult.
    ''' </summary>
    Public Function Beginfensavo_start_work_order_16_1_123(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_start_work_order_16_1_123", New Object() {company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Blocks until completion if called too early. Calling it from the Begin callback avoids that
    ''' wait, because the request has already finished.
    ''' </summary>
    Public Function Endfensavo_start_work_order_16_1_123(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function

    Public Overloads Sub fensavo_start_work_order_16_1_123Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean)
        ' Defaults userState to Nothing before forwarding.
        Me.fensavo_start_work_order_16_1_123Async(company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart, Nothing)
    End Sub

    Public Overloads Sub fensavo_start_work_order_16_1_123Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean, ByVal userState As Object)
        ' Creates the completion delegate only on first use.
        If (Me.fensavo_start_work_order_16_1_123OperationCompleted Is Nothing) Then
            Me.fensavo_start_work_order_16_1_123OperationCompleted = AddressOf Me.Onfensavo_start_work_order_16_1_123OperationCompleted
        End If
        ' The completion delegate receives an InvokeCompletedEventArgs whose Results array has the
        ' same single-slot layout as the blocking form.
        Me.InvokeAsync("fensavo_start_work_order_16_1_123", New Object() {company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart}, Me.fensavo_start_work_order_16_1_123OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_start_work_order_16_1_123OperationCompleted(ByVal arg As Object)
        ' Drops the reply when the event has no subscribers.
        If (Not (Me.fensavo_start_work_order_16_1_123CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_start_work_order_16_1_123Completed(Me, New fensavo_start_work_order_16_1_123CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Blocking call for 20_0_4. It adds a tenth Boolean, bolIgnore_SF248, after the nine
    ''' parameters of the earlier start variants, so callers moving from a nine-argument variant
    ''' must supply it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_start_work_order_20_0_4", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_start_work_order_20_0_4(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean, ByVal bolIgnore_SF248 As Boolean) As String
        ' bolIgnore_SF248 sits at index 9, matching its place as the last parameter. Inserting it
        ' anywhere else would shift every later argument onto the wrong element.
        Dim results() As Object = Me.Invoke("fensavo_start_work_order_20_0_4", New Object() {company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart, bolIgnore_SF248})
        ' Returns the String from slot 0, like the earlier start variants.
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' The callback and asyncState follow the ten operation arguments. They are not sent to the
    ''' server; the base class uses them only locally.
    ''' </summary>
    Public Function Beginfensavo_start_work_order_20_0_4(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean, ByVal bolIgnore_SF248 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_start_work_order_20_0_4", New Object() {company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart, bolIgnore_SF248}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Pairs only with Beginfensavo_start_work_order_20_0_4. Ending an IAsyncResult from another
    ''' operation's Begin would cast a result that belongs to a different call.
    ''' </summary>
    Public Function Endfensavo_start_work_order_20_0_4(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function

    Public Overloads Sub fensavo_start_work_order_20_0_4Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean, ByVal bolIgnore_SF248 As Boolean)
        ' Forwards all ten operation arguments plus Nothing as userState.
        Me.fensavo_start_work_order_20_0_4Async(company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart, bolIgnore_SF248, Nothing)
    End Sub

    Public Overloads Sub fensavo_start_work_order_20_0_4Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean, ByVal bolIgnore_SF248 As Boolean, ByVal userState As Object)
        ' Creates the completion delegate for 20_0_4 on first use.
        If (Me.fensavo_start_work_order_20_0_4OperationCompleted Is Nothing) Then
            Me.fensavo_start_work_order_20_0_4OperationCompleted = AddressOf Me.Onfensavo_start_work_order_20_0_4OperationCompleted
        End If
        ' The Async form sends the same ten-element array as the blocking and Begin forms, so all
        ' three paths stay consistent.
        Me.InvokeAsync("fensavo_start_work_order_20_0_4", New Object() {company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart, bolIgnore_SF248}, Me.fensavo_start_work_order_20_0_4OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_start_work_order_20_0_4OperationCompleted(ByVal arg As Object)
        ' Raises the event only if a handler is attached.
        If (Not (Me.fensavo_start_work_order_20_0_4CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds the 20_0_4 args type from the base results so a subscriber can read the
            ' String result and check Error first.
            RaiseEvent fensavo_start_work_order_20_0_4Completed(Me, New fensavo_start_work_order_20_0_4CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Blocking call for 21_4_0. Its parameter list is identical to 20_0_4, including the tenth
    ''' bolIgnore_SF248 flag, and it differs only in the operation name and SOAP action sent.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_start_work_order_21_4_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_start_work_order_21_4_0(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean, ByVal bolIgnore_SF248 As Boolean) As String
        ' For example, passing bolRestart True and bolIgnore_SF248 False fills slot 8 with True
        ' and slot 9 with False. Swapping the two arguments would silently swap their meaning on
        ' the server.
        Dim results() As Object = Me.Invoke("fensavo_start_work_order_21_4_0", New Object() {company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart, bolIgnore_SF248})
        ' The result is returned unchanged; any meaning carried in the String is decided by the
        ' server.
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Starts 21_4_0 asynchronously. Keep the IAsyncResult to pass to
    ''' Endfensavo_start_work_order_21_4_0.
    ''' </summary>
    Public Function Beginfensavo_start_work_order_21_4_0(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean, ByVal bolIgnore_SF248 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_start_work_order_21_4_0", New Object() {company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart, bolIgnore_SF248}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Rethrows any transport error or SOAP fault from the request.
    ''' </summary>
    Public Function Endfensavo_start_work_order_21_4_0(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function

    Public Overloads Sub fensavo_start_work_order_21_4_0Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean, ByVal bolIgnore_SF248 As Boolean)
        ' Convenience overload with a Nothing userState.
        Me.fensavo_start_work_order_21_4_0Async(company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart, bolIgnore_SF248, Nothing)
    End Sub

    Public Overloads Sub fensavo_start_work_order_21_4_0Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal start_order_by_part As Boolean, ByVal strStart_code As String, ByVal bolCluster_orders As Boolean, ByVal bolRestart As Boolean, ByVal bolIgnore_SF248 As Boolean, ByVal userState As Object)
        ' Creates the completion delegate for 21_4_0 on first use.
        If (Me.fensavo_start_work_order_21_4_0OperationCompleted Is Nothing) Then
            Me.fensavo_start_work_order_21_4_0OperationCompleted = AddressOf Me.Onfensavo_start_work_order_21_4_0OperationCompleted
        End If
        ' Uses the same ten arguments as the blocking 21_4_0 call.
        Me.InvokeAsync("fensavo_start_work_order_21_4_0", New Object() {company_id, company_key, wo_jalvonor, who, app, start_order_by_part, strStart_code, bolCluster_orders, bolRestart, bolIgnore_SF248}, Me.fensavo_start_work_order_21_4_0OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_start_work_order_21_4_0OperationCompleted(ByVal arg As Object)
        ' Skips raising the event when nothing is subscribed.
        If (Not (Me.fensavo_start_work_order_21_4_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_start_work_order_21_4_0Completed(Me, New fensavo_start_work_order_21_4_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Blocking call that sends a card number, an Integer p_order and a machine id to the server.
    ''' Unlike the start and stop calls, it returns a Boolean.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/add_monitor_specific_data_to_started_order", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function add_monitor_specific_data_to_started_order(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal p_order As Integer, ByVal machine_id As String) As Boolean
        ' p_order is boxed into the Object array. The serializer writes it from the Integer
        ' parameter type of this method, so the value must fit in Int32 before the call.
        Dim results() As Object = Me.Invoke("add_monitor_specific_data_to_started_order", New Object() {company_id, company_key, card_no, p_order, machine_id})
        ' Unboxes the Boolean from slot 0. If that slot were Nothing, CType would yield False, so
        ' False alone does not show whether the server answered False.
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' The callback gets the IAsyncResult to hand to Endadd_monitor_specific_data_to_started_order.
    ''' </summary>
    Public Function Beginadd_monitor_specific_data_to_started_order(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal p_order As Integer, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("add_monitor_specific_data_to_started_order", New Object() {company_id, company_key, card_no, p_order, machine_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns the same Boolean conversion as the blocking form, or rethrows the fault.
    ''' </summary>
    Public Function Endadd_monitor_specific_data_to_started_order(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub add_monitor_specific_data_to_started_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal p_order As Integer, ByVal machine_id As String)
        Me.add_monitor_specific_data_to_started_orderAsync(company_id, company_key, card_no, p_order, machine_id, Nothing)
    End Sub

    ''' <summary>
    ''' Follows the same completion pattern as the start operations, using its own delegate field
    ''' and Completed event.
    ''' </summary>
    Public Overloads Sub add_monitor_specific_data_to_started_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal p_order As Integer, ByVal machine_id As String, ByVal userState As Object)
        If (Me.add_monitor_specific_data_to_started_orderOperationCompleted Is Nothing) Then
            Me.add_monitor_specific_data_to_started_orderOperationCompleted = AddressOf Me.Onadd_monitor_specific_data_to_started_orderOperationCompleted
        End If
        ' The five-slot array order (company_id, company_key, card_no, p_order, machine_id) must
        ' match the parameter list above.
        Me.InvokeAsync("add_monitor_specific_data_to_started_order", New Object() {company_id, company_key, card_no, p_order, machine_id}, Me.add_monitor_specific_data_to_started_orderOperationCompleted, userState)
    End Sub

    Private Sub Onadd_monitor_specific_data_to_started_orderOperationCompleted(ByVal arg As Object)
        ' Drops the result when no handler is subscribed.
        If (Not (Me.add_monitor_specific_data_to_started_orderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Boolean result reaches subscribers inside the Results array carried by the args
            ' object.
            RaiseEvent add_monitor_specific_data_to_started_orderCompleted(Me, New add_monitor_specific_data_to_started_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Blocking call for 16_1_55. It takes seven arguments: the first five as in the start calls,
    ''' then a status String and a restart Boolean. It returns the server's String.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_stop_work_order_16_1_55", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_stop_work_order_16_1_55(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal status As String, ByVal restart As Boolean) As String
        ' status goes at index 5 and restart at index 6. Both are sent as given; no value checking
        ' is done before the request.
        Dim results() As Object = Me.Invoke("fensavo_stop_work_order_16_1_55", New Object() {company_id, company_key, wo_jalvonor, who, app, status, restart})
        ' Returns slot 0 as a String, like the start operations.
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Same seven arguments as the blocking form, followed by the local-only callback and
    ''' asyncState.
    ''' </summary>
    Public Function Beginfensavo_stop_work_order_16_1_55(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal status As String, ByVal restart As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_stop_work_order_16_1_55", New Object() {company_id, company_key, wo_jalvonor, who, app, status, restart}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Pairs only with Beginfensavo_stop_work_order_16_1_55 on this instance.
    ''' </summary>
    Public Function Endfensavo_stop_work_order_16_1_55(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Applies the same String conversion as the blocking form.
        Return CType(results(0),String)
    End Function

    Public Overloads Sub fensavo_stop_work_order_16_1_55Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal status As String, ByVal restart As Boolean)
        ' Adds Nothing as userState and forwards.
        Me.fensavo_stop_work_order_16_1_55Async(company_id, company_key, wo_jalvonor, who, app, status, restart, Nothing)
    End Sub

    Public Overloads Sub fensavo_stop_work_order_16_1_55Async(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal status As String, ByVal restart As Boolean, ByVal userState As Object)
        ' The 16_1_55 stop operation has its own delegate field, separate from every start
        ' operation's field.
        If (Me.fensavo_stop_work_order_16_1_55OperationCompleted Is Nothing) Then
            Me.fensavo_stop_work_order_16_1_55OperationCompleted = AddressOf Me.Onfensavo_stop_work_order_16_1_55OperationCompleted
        End If
        ' Sends the same seven-slot array as the blocking stop call.
        Me.InvokeAsync("fensavo_stop_work_order_16_1_55", New Object() {company_id, company_key, wo_jalvonor, who, app, status, restart}, Me.fensavo_stop_work_order_16_1_55OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_stop_work_order_16_1_55OperationCompleted(ByVal arg As Object)
        ' Raises the event only when a handler is attached.
        If (Not (Me.fensavo_stop_work_order_16_1_55CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers receive the error and cancellation state alongside the result.
            RaiseEvent fensavo_stop_work_order_16_1_55Completed(Me, New fensavo_stop_work_order_16_1_55CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Blocking call for 16_1_65. Its parameters match 16_1_55 exactly, and only the operation name
    ''' and SOAP action differ.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_stop_work_order_16_1_65", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_stop_work_order_16_1_65(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal status As String, ByVal restart As Boolean) As String
        ' status and restart are passed through unchanged at indexes 5 and 6.
        Dim results() As Object = Me.Invoke("fensavo_stop_work_order_16_1_65", New Object() {company_id, company_key, wo_jalvonor, who, app, status, restart})
        ' Returns the String result from slot 0.
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' This class exposes only the Begin/End and blocking forms for 16_1_65.
    ''' </summary>
    Public Function Beginfensavo_stop_work_order_16_1_65(ByVal company_id As String, ByVal company_key As String, ByVal wo_jalvonor As String, ByVal who As String, ByVal app As String, ByVal status As String, ByVal restart As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_stop_work_order_16_1_65", New Object() {company_id, company_key, wo_jalvonor, who, app, status, restart}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Takes the IAsyncResult from Beginfensavo_stop_work_order_16_1_65 on this instance and throws
    ''' any fault from that call.
    ''' </summary>
    Public Function Endfensavo_stop_work_order_16_1_65(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The conversion matches the blocking 16_1_65 call, so both paths return the same String
        ' for the same reply.
        Return CType(results(0),String)
    End Function

End Class
