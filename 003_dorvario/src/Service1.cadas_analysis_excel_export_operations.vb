' Wraps a set of remote SOAP operations so callers can fetch DataSets in three ways: by blocking,
' through a Begin/End pair, or by starting a call and waiting for a completion event. Each path
' packs the arguments into an Object array in parameter order and hands it, with the operation's
' name, to the base protocol class; element 0 of the returned array is then cast to DataSet. The
' event-based starters store a delegate to a private handler in a per-operation field on first
' use. That handler turns the base class's InvokeCompletedEventArgs into the operation's typed
' Completed event. Begin calls must be paired with the matching End call, because only End
' surfaces the result or the failure. No method here checks or converts any argument.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Runs when the base class finishes an event-based call of the running-order 3_0 operation.
    ''' arg is the object that InvokeAsync passes to its completion callback, and this handler
    ''' forwards it to subscribers of the matching Completed event.
    ''' </summary>
    Private Sub Onfensavo_running_order_cadas_analysis_3_0OperationCompleted(ByVal arg As Object)
        ' The name ending in CompletedEvent is the delegate field that Visual Basic creates behind
        ' an event declaration. When it is Nothing there is no subscriber, so the cast and the
        ' allocation of event args are skipped. The outcome of the call is then dropped, including
        ' any error.
        If (Not (Me.fensavo_running_order_cadas_analysis_3_0CompletedEvent) Is Nothing) Then
            ' The base class completes InvokeAsync calls with an InvokeCompletedEventArgs, so this
            ' cast matches. Any other object would throw InvalidCastException inside the
            ' completion callback.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed on unchanged. A handler therefore
            ' sees the same userState it supplied when starting the call, and can use it to tell
            ' concurrent calls apart.
            RaiseEvent fensavo_running_order_cadas_analysis_3_0Completed(Me, New fensavo_running_order_cadas_analysis_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The action string and both namespaces must match what the service expects. With Literal use
    ''' and Wrapped style, the body is one element named after the operation, holding one child
    ''' element per parameter named after the Visual Basic parameter. Renaming a parameter such as
    ''' iRow_count therefore changes what goes over the wire.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_running_order_cadas_analysis_3_0_R", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_running_order_cadas_analysis_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal process_value As String, ByVal iRow_count As Integer) As System.Data.DataSet
        ' Invoke finds this method's SOAP metadata by the name given, so the string must equal the
        ' method's own name. The array lists the six arguments in declaration order, for example
        ' machine_id at index 2 and iRow_count boxed as an Integer at index 5. A SOAP fault or a
        ' transport failure surfaces here as an exception thrown from Invoke.
        Dim results() As Object = Me.Invoke("fensavo_running_order_cadas_analysis_3_0_R", New Object() {company_id, company_key, machine_id, card_no, process_value, iRow_count})
        ' Index 0 holds the operation's return value, and this method has no ByRef values that
        ' would follow it. If results(0) is Nothing, CType returns Nothing rather than throwing,
        ' so callers must check before reading tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the same request as the blocking _R call but returns at once. The IAsyncResult must
    ''' later be passed to the matching End method. callback, if given, runs when the response
    ''' arrives, and asyncState is only carried along for the caller.
    ''' </summary>
    Public Function Beginfensavo_running_order_cadas_analysis_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal process_value As String, ByVal iRow_count As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_running_order_cadas_analysis_3_0_R", New Object() {company_id, company_key, machine_id, card_no, process_value, iRow_count}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until the call begun above completes, then returns its DataSet. Any failure of that
    ''' call is rethrown here rather than in the Begin method.
    ''' </summary>
    Public Function Endfensavo_running_order_cadas_analysis_3_0_R(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke yields the same kind of Object array that Invoke returns, so the result is
        ' unwrapped exactly as in the blocking method.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Convenience overload that sends Nothing as userState. The completion event then cannot tell
    ''' this call apart from another call started the same way.
    ''' </summary>
    Public Overloads Sub fensavo_running_order_cadas_analysis_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal process_value As String, ByVal iRow_count As Integer)
        Me.fensavo_running_order_cadas_analysis_3_0_RAsync(company_id, company_key, machine_id, card_no, process_value, iRow_count, Nothing)
    End Sub
    
    ''' <summary>
    ''' Full event-based starter. Its userState is handed back untouched in the Completed event
    ''' args.
    ''' </summary>
    Public Overloads Sub fensavo_running_order_cadas_analysis_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal process_value As String, ByVal iRow_count As Integer, ByVal userState As Object)
        ' The delegate field is filled on first use and reused afterwards. Every event-based _R
        ' call therefore shares one completion handler, and a subscriber to the _R event sees the
        ' outcome of all of them.
        If (Me.fensavo_running_order_cadas_analysis_3_0_ROperationCompleted Is Nothing) Then
            Me.fensavo_running_order_cadas_analysis_3_0_ROperationCompleted = AddressOf Me.Onfensavo_running_order_cadas_analysis_3_0_ROperationCompleted
        End If
        ' InvokeAsync returns immediately, and the response is later delivered to the stored
        ' delegate together with userState. Giving each call its own userState lets
        ' CancelAsync(userState) target just that call, and lets handlers match results to
        ' requests.
        Me.InvokeAsync("fensavo_running_order_cadas_analysis_3_0_R", New Object() {company_id, company_key, machine_id, card_no, process_value, iRow_count}, Me.fensavo_running_order_cadas_analysis_3_0_ROperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion side of the _R event-based call. It mirrors the handler above but raises the _R
    ''' event, so subscribers to one operation never receive another operation's results.
    ''' </summary>
    Private Sub Onfensavo_running_order_cadas_analysis_3_0_ROperationCompleted(ByVal arg As Object)
        ' A Nothing field means no subscriber, so the call's outcome, including an error, is
        ' discarded unseen.
        If (Not (Me.fensavo_running_order_cadas_analysis_3_0_RCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_running_order_cadas_analysis_3_0_RCompleted(Me, New fensavo_running_order_cadas_analysis_3_0_RCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same wire shape as the _R attribute above. Only the action and the element name differ, so
    ''' the two operations share their parameters but reach different server operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_running_order_cadas_analysis_3_0_S", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_running_order_cadas_analysis_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal process_value As String, ByVal iRow_count As Integer) As System.Data.DataSet
        ' Sends company_id, company_key, machine_id, card_no, process_value and iRow_count in that
        ' order. Because all but the last are String, swapping two of them, such as card_no and
        ' process_value, would compile and send without any error.
        Dim results() As Object = Me.Invoke("fensavo_running_order_cadas_analysis_3_0_S", New Object() {company_id, company_key, machine_id, card_no, process_value, iRow_count})
        ' The cast accepts only a DataSet or Nothing; any other object in element 0 throws
        ' InvalidCastException here.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Passes callback and asyncState straight to BeginInvoke; this method stores nothing itself
    ''' between Begin and End.
    ''' </summary>
    Public Function Beginfensavo_running_order_cadas_analysis_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal process_value As String, ByVal iRow_count As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_running_order_cadas_analysis_3_0_S", New Object() {company_id, company_key, machine_id, card_no, process_value, iRow_count}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_running_order_cadas_analysis_3_0_S(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' As with the other End methods, a failure of the _S request surfaces as an exception on
        ' this line, not in the Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Delegates to the full overload with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_running_order_cadas_analysis_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal process_value As String, ByVal iRow_count As Integer)
        Me.fensavo_running_order_cadas_analysis_3_0_SAsync(company_id, company_key, machine_id, card_no, process_value, iRow_count, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_running_order_cadas_analysis_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal process_value As String, ByVal iRow_count As Integer, ByVal userState As Object)
        ' The first event-based _S call creates the handler delegate; later calls find the field
        ' set and skip the assignment.
        If (Me.fensavo_running_order_cadas_analysis_3_0_SOperationCompleted Is Nothing) Then
            Me.fensavo_running_order_cadas_analysis_3_0_SOperationCompleted = AddressOf Me.Onfensavo_running_order_cadas_analysis_3_0_SOperationCompleted
        End If
        ' Uses the same six-element argument order as the blocking _S call, so the server receives
        ' identical parameters whichever calling style is used.
        Me.InvokeAsync("fensavo_running_order_cadas_analysis_3_0_S", New Object() {company_id, company_key, machine_id, card_no, process_value, iRow_count}, Me.fensavo_running_order_cadas_analysis_3_0_SOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_running_order_cadas_analysis_3_0_SOperationCompleted(ByVal arg As Object)
        ' Without a subscriber to the _S event, the result of this call goes nowhere.
        If (Not (Me.fensavo_running_order_cadas_analysis_3_0_SCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_running_order_cadas_analysis_3_0_SCompleted(Me, New fensavo_running_order_cadas_analysis_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' A three-argument operation: only the company pair and machine_id are sent, with no card,
    ''' process value or row count.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_process_headings", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_process_headings(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
        ' The array has three elements in declaration order, matching the three parameters of this
        ' method.
        Dim results() As Object = Me.Invoke("fensavo_get_process_headings", New Object() {company_id, company_key, machine_id})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin variant of the headings call. It forwards the same three values, plus callback and
    ''' asyncState, for the caller's own use.
    ''' </summary>
    Public Function Beginfensavo_get_process_headings(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_process_headings", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_process_headings(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until the headings request finishes, then rethrows its failure or returns its
        ' DataSet.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Overload that starts the headings call with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_process_headingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_get_process_headingsAsync(company_id, company_key, machine_id, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_process_headingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        ' Stores the completion delegate once; every event-based headings call after the first
        ' reuses it.
        If (Me.fensavo_get_process_headingsOperationCompleted Is Nothing) Then
            Me.fensavo_get_process_headingsOperationCompleted = AddressOf Me.Onfensavo_get_process_headingsOperationCompleted
        End If
        ' Returns before the response arrives; the outcome is delivered later through the headings
        ' Completed event.
        Me.InvokeAsync("fensavo_get_process_headings", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_process_headingsOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_process_headingsOperationCompleted(ByVal arg As Object)
        ' The event is raised only when a handler is attached; otherwise the cast and allocation
        ' are skipped.
        If (Not (Me.fensavo_get_process_headingsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_process_headingsCompleted(Me, New fensavo_get_process_headingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same three parameters as the headings operation above, but with its own action and element
    ''' name. Identical arguments are therefore answered by a different server operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_process_headings_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_process_headings_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
        ' The name string must equal this method's name, _3_0 suffix included, for Invoke to find
        ' the right metadata.
        Dim results() As Object = Me.Invoke("fensavo_get_process_headings_3_0", New Object() {company_id, company_key, machine_id})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_process_headings_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The returned IAsyncResult belongs to the _3_0 headings request and must be ended by its
        ' own End method.
        Return Me.BeginInvoke("fensavo_get_process_headings_3_0", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_process_headings_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Ends the _3_0 headings request begun above; an error from the server is rethrown here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_process_headings_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        ' Starts the _3_0 headings call without a userState.
        Me.fensavo_get_process_headings_3_0Async(company_id, company_key, machine_id, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_process_headings_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        ' The delegate field is set lazily, so the _3_0 completion handler exists only after the
        ' first event-based call.
        If (Me.fensavo_get_process_headings_3_0OperationCompleted Is Nothing) Then
            Me.fensavo_get_process_headings_3_0OperationCompleted = AddressOf Me.Onfensavo_get_process_headings_3_0OperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_process_headings_3_0", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_process_headings_3_0OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_process_headings_3_0OperationCompleted(ByVal arg As Object)
        ' Only a subscriber to the _3_0 headings event receives this result.
        If (Not (Me.fensavo_get_process_headings_3_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_process_headings_3_0Completed(Me, New fensavo_get_process_headings_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The action string is split with &amp; _ only to keep the line short; the two constant parts
    ''' join into one value. An edit that adds a space inside either quoted part changes the action
    ''' that is sent.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_process_values_for_excel_expor"& _ 
        "t", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_process_values_for_excel_export(ByVal company_id As String, ByVal company_key As String, ByVal strTool_id As String, ByVal fromProcess_value As String, ByVal toProcess_value As String, ByVal fromDate As String, ByVal toDate As String, ByVal fromPart As String, ByVal toPart As String, ByVal fromMachine As String, ByVal toMachine As String) As System.Data.DataSet
        ' Eleven strings in declaration order: the company pair, strTool_id, then five from/to
        ' pairs for process value, date, part and machine. fromDate therefore sits at index 5 and
        ' toMachine at index 10. Dates travel as plain strings, so their format is whatever the
        ' caller supplies; nothing is parsed here.
        Dim results() As Object = Me.Invoke("fensavo_get_process_values_for_excel_export", New Object() {company_id, company_key, strTool_id, fromProcess_value, toProcess_value, fromDate, toDate, fromPart, toPart, fromMachine, toMachine})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_process_values_for_excel_export(ByVal company_id As String, ByVal company_key As String, ByVal strTool_id As String, ByVal fromProcess_value As String, ByVal toProcess_value As String, ByVal fromDate As String, ByVal toDate As String, ByVal fromPart As String, ByVal toPart As String, ByVal fromMachine As String, ByVal toMachine As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same eleven-element array as the blocking export call, in the same order.
        Return Me.BeginInvoke("fensavo_get_process_values_for_excel_export", New Object() {company_id, company_key, strTool_id, fromProcess_value, toProcess_value, fromDate, toDate, fromPart, toPart, fromMachine, toMachine}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_process_values_for_excel_export(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any failure of the export request and returns its DataSet, or Nothing when
        ' element 0 is Nothing.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_process_values_for_excel_exportAsync(ByVal company_id As String, ByVal company_key As String, ByVal strTool_id As String, ByVal fromProcess_value As String, ByVal toProcess_value As String, ByVal fromDate As String, ByVal toDate As String, ByVal fromPart As String, ByVal toPart As String, ByVal fromMachine As String, ByVal toMachine As String)
        ' Overload that passes Nothing as userState to the full export starter.
        Me.fensavo_get_process_values_for_excel_exportAsync(company_id, company_key, strTool_id, fromProcess_value, toProcess_value, fromDate, toDate, fromPart, toPart, fromMachine, toMachine, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_process_values_for_excel_exportAsync(ByVal company_id As String, ByVal company_key As String, ByVal strTool_id As String, ByVal fromProcess_value As String, ByVal toProcess_value As String, ByVal fromDate As String, ByVal toDate As String, ByVal fromPart As String, ByVal toPart As String, ByVal fromMachine As String, ByVal toMachine As String, ByVal userState As Object)
        ' The export operation's completion delegate is created once and shared by all later
        ' event-based export calls.
        If (Me.fensavo_get_process_values_for_excel_exportOperationCompleted Is Nothing) Then
            Me.fensavo_get_process_values_for_excel_exportOperationCompleted = AddressOf Me.Onfensavo_get_process_values_for_excel_exportOperationCompleted
        End If
        ' The argument array matches the blocking call position for position, so the same filters
        ' reach the server.
        Me.InvokeAsync("fensavo_get_process_values_for_excel_export", New Object() {company_id, company_key, strTool_id, fromProcess_value, toProcess_value, fromDate, toDate, fromPart, toPart, fromMachine, toMachine}, Me.fensavo_get_process_values_for_excel_exportOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_process_values_for_excel_exportOperationCompleted(ByVal arg As Object)
        ' Skips raising the export event when nobody listens; the fetched DataSet is then
        ' discarded.
        If (Not (Me.fensavo_get_process_values_for_excel_exportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_process_values_for_excel_exportCompleted(Me, New fensavo_get_process_values_for_excel_exportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The _3_0_N export takes the same eleven filters, plus strSelected_process_values as a
    ''' twelfth parameter.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_process_values_for_excel_export_"& _ 
        "3_0_N", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_process_values_for_excel_export_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal strTool_id As String, ByVal fromProcess_value As String, ByVal toProcess_value As String, ByVal fromDate As String, ByVal toDate As String, ByVal fromPart As String, ByVal toPart As String, ByVal fromMachine As String, ByVal toMachine As String, ByVal strSelected_process_values As String) As System.Data.DataSet
        ' strSelected_process_values goes last, at index 11, and its contents are passed through
        ' untouched.
        Dim results() As Object = Me.Invoke("fensavo_get_process_values_for_excel_export_3_0_N", New Object() {company_id, company_key, strTool_id, fromProcess_value, toProcess_value, fromDate, toDate, fromPart, toPart, fromMachine, toMachine, strSelected_process_values})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_process_values_for_excel_export_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal strTool_id As String, ByVal fromProcess_value As String, ByVal toProcess_value As String, ByVal fromDate As String, ByVal toDate As String, ByVal fromPart As String, ByVal toPart As String, ByVal fromMachine As String, ByVal toMachine As String, ByVal strSelected_process_values As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Twelve arguments in the same order as the blocking _3_0_N call, followed by callback and
        ' asyncState.
        Return Me.BeginInvoke("fensavo_get_process_values_for_excel_export_3_0_N", New Object() {company_id, company_key, strTool_id, fromProcess_value, toProcess_value, fromDate, toDate, fromPart, toPart, fromMachine, toMachine, strSelected_process_values}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_process_values_for_excel_export_3_0_N(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Ends a _3_0_N request; passing it the result of another Begin method mixes up
        ' operations.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_process_values_for_excel_export_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal strTool_id As String, ByVal fromProcess_value As String, ByVal toProcess_value As String, ByVal fromDate As String, ByVal toDate As String, ByVal fromPart As String, ByVal toPart As String, ByVal fromMachine As String, ByVal toMachine As String, ByVal strSelected_process_values As String)
        ' Starts the _3_0_N export with Nothing as userState.
        Me.fensavo_get_process_values_for_excel_export_3_0_NAsync(company_id, company_key, strTool_id, fromProcess_value, toProcess_value, fromDate, toDate, fromPart, toPart, fromMachine, toMachine, strSelected_process_values, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_process_values_for_excel_export_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal strTool_id As String, ByVal fromProcess_value As String, ByVal toProcess_value As String, ByVal fromDate As String, ByVal toDate As String, ByVal fromPart As String, ByVal toPart As String, ByVal fromMachine As String, ByVal toMachine As String, ByVal strSelected_process_values As String, ByVal userState As Object)
        ' The _3_0_N completion delegate is stored on first use and reused for later calls.
        If (Me.fensavo_get_process_values_for_excel_export_3_0_NOperationCompleted Is Nothing) Then
            Me.fensavo_get_process_values_for_excel_export_3_0_NOperationCompleted = AddressOf Me.Onfensavo_get_process_values_for_excel_export_3_0_NOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_process_values_for_excel_export_3_0_N", New Object() {company_id, company_key, strTool_id, fromProcess_value, toProcess_value, fromDate, toDate, fromPart, toPart, fromMachine, toMachine, strSelected_process_values}, Me.fensavo_get_process_values_for_excel_export_3_0_NOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_process_values_for_excel_export_3_0_NOperationCompleted(ByVal arg As Object)
        ' Raises the _3_0_N event only if a handler is attached.
        If (Not (Me.fensavo_get_process_values_for_excel_export_3_0_NCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_process_values_for_excel_export_3_0_NCompleted(Me, New fensavo_get_process_values_for_excel_export_3_0_NCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' _3_0_R has exactly the same twelve parameters as _3_0_N and differs only in its action and
    ''' element name. Calling the wrong one compiles fine and changes only which server operation
    ''' answers.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_process_values_for_excel_export_"& _ 
        "3_0_R", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_process_values_for_excel_export_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal strTool_id As String, ByVal fromProcess_value As String, ByVal toProcess_value As String, ByVal fromDate As String, ByVal toDate As String, ByVal fromPart As String, ByVal toPart As String, ByVal fromMachine As String, ByVal toMachine As String, ByVal strSelected_process_values As String) As System.Data.DataSet
        ' Same positional layout as _3_0_N: strSelected_process_values at index 11, and the filter
        ' pairs at indices 3 through 10.
        Dim results() As Object = Me.Invoke("fensavo_get_process_values_for_excel_export_3_0_R", New Object() {company_id, company_key, strTool_id, fromProcess_value, toProcess_value, fromDate, toDate, fromPart, toPart, fromMachine, toMachine, strSelected_process_values})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_process_values_for_excel_export_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal strTool_id As String, ByVal fromProcess_value As String, ByVal toProcess_value As String, ByVal fromDate As String, ByVal toDate As String, ByVal fromPart As String, ByVal toPart As String, ByVal fromMachine As String, ByVal toMachine As String, ByVal strSelected_process_values As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin variant of _3_0_R, sending the twelve values unchanged.
        Return Me.BeginInvoke("fensavo_get_process_values_for_excel_export_3_0_R", New Object() {company_id, company_key, strTool_id, fromProcess_value, toProcess_value, fromDate, toDate, fromPart, toPart, fromMachine, toMachine, strSelected_process_values}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_process_values_for_excel_export_3_0_R(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Ends a _3_0_R request and unwraps element 0 as a DataSet.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_process_values_for_excel_export_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal strTool_id As String, ByVal fromProcess_value As String, ByVal toProcess_value As String, ByVal fromDate As String, ByVal toDate As String, ByVal fromPart As String, ByVal toPart As String, ByVal fromMachine As String, ByVal toMachine As String, ByVal strSelected_process_values As String)
        ' Passes Nothing as userState to the full _3_0_R starter.
        Me.fensavo_get_process_values_for_excel_export_3_0_RAsync(company_id, company_key, strTool_id, fromProcess_value, toProcess_value, fromDate, toDate, fromPart, toPart, fromMachine, toMachine, strSelected_process_values, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_process_values_for_excel_export_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal strTool_id As String, ByVal fromProcess_value As String, ByVal toProcess_value As String, ByVal fromDate As String, ByVal toDate As String, ByVal fromPart As String, ByVal toPart As String, ByVal fromMachine As String, ByVal toMachine As String, ByVal strSelected_process_values As String, ByVal userState As Object)
        ' The _3_0_R completion handler is bound to its delegate field once and shared afterwards.
        If (Me.fensavo_get_process_values_for_excel_export_3_0_ROperationCompleted Is Nothing) Then
            Me.fensavo_get_process_values_for_excel_export_3_0_ROperationCompleted = AddressOf Me.Onfensavo_get_process_values_for_excel_export_3_0_ROperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_process_values_for_excel_export_3_0_R", New Object() {company_id, company_key, strTool_id, fromProcess_value, toProcess_value, fromDate, toDate, fromPart, toPart, fromMachine, toMachine, strSelected_process_values}, Me.fensavo_get_process_values_for_excel_export_3_0_ROperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_process_values_for_excel_export_3_0_ROperationCompleted(ByVal arg As Object)
        ' The result of a _3_0_R event-based call reaches only subscribers of the _3_0_R event.
        If (Not (Me.fensavo_get_process_values_for_excel_export_3_0_RCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_process_values_for_excel_export_3_0_RCompleted(Me, New fensavo_get_process_values_for_excel_export_3_0_RCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The master-data export takes the same eleven filter names as the process-values export, but
    ''' every parameter is Object. Any value compiles here, and the serializer writes each argument
    ''' according to the type it holds at run time.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_master_data_for_excel_export", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_master_data_for_excel_export(ByVal company_id As Object, ByVal company_key As Object, ByVal strTool_id As Object, ByVal fromProcess_value As Object, ByVal toProcess_value As Object, ByVal fromDate As Object, ByVal toDate As Object, ByVal fromPart As Object, ByVal toPart As Object, ByVal fromMachine As Object, ByVal toMachine As Object) As System.Data.DataSet
        ' Strings passed here build the same positional array as the process-values export. A
        ' non-string value, say an Integer in fromDate at index 5, goes out as that type rather
        ' than as text.
        Dim results() As Object = Me.Invoke("fensavo_get_master_data_for_excel_export", New Object() {company_id, company_key, strTool_id, fromProcess_value, toProcess_value, fromDate, toDate, fromPart, toPart, fromMachine, toMachine})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_master_data_for_excel_export(ByVal company_id As Object, ByVal company_key As Object, ByVal strTool_id As Object, ByVal fromProcess_value As Object, ByVal toProcess_value As Object, ByVal fromDate As Object, ByVal toDate As Object, ByVal fromPart As Object, ByVal toPart As Object, ByVal fromMachine As Object, ByVal toMachine As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin variant carries the same eleven Object values; their run-time types are kept
        ' until the request is serialized.
        Return Me.BeginInvoke("fensavo_get_master_data_for_excel_export", New Object() {company_id, company_key, strTool_id, fromProcess_value, toProcess_value, fromDate, toDate, fromPart, toPart, fromMachine, toMachine}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_master_data_for_excel_export(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' The return is still a DataSet even though the parameters are Object; a non-DataSet
        ' element 0 throws on the cast.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_master_data_for_excel_exportAsync(ByVal company_id As Object, ByVal company_key As Object, ByVal strTool_id As Object, ByVal fromProcess_value As Object, ByVal toProcess_value As Object, ByVal fromDate As Object, ByVal toDate As Object, ByVal fromPart As Object, ByVal toPart As Object, ByVal fromMachine As Object, ByVal toMachine As Object)
        ' Overload that starts the master-data call with Nothing as userState.
        Me.fensavo_get_master_data_for_excel_exportAsync(company_id, company_key, strTool_id, fromProcess_value, toProcess_value, fromDate, toDate, fromPart, toPart, fromMachine, toMachine, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_master_data_for_excel_exportAsync(ByVal company_id As Object, ByVal company_key As Object, ByVal strTool_id As Object, ByVal fromProcess_value As Object, ByVal toProcess_value As Object, ByVal fromDate As Object, ByVal toDate As Object, ByVal fromPart As Object, ByVal toPart As Object, ByVal fromMachine As Object, ByVal toMachine As Object, ByVal userState As Object)
        ' The master-data completion delegate is created on first use, then reused.
        If (Me.fensavo_get_master_data_for_excel_exportOperationCompleted Is Nothing) Then
            Me.fensavo_get_master_data_for_excel_exportOperationCompleted = AddressOf Me.Onfensavo_get_master_data_for_excel_exportOperationCompleted
        End If
        ' Same eleven-element order as the blocking master-data call.
        Me.InvokeAsync("fensavo_get_master_data_for_excel_export", New Object() {company_id, company_key, strTool_id, fromProcess_value, toProcess_value, fromDate, toDate, fromPart, toPart, fromMachine, toMachine}, Me.fensavo_get_master_data_for_excel_exportOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_master_data_for_excel_exportOperationCompleted(ByVal arg As Object)
        ' With no subscriber to the master-data event, the result is dropped.
        If (Not (Me.fensavo_get_master_data_for_excel_exportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_master_data_for_excel_exportCompleted(Me, New fensavo_get_master_data_for_excel_exportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The _3_0_N master-data call drops the process-value range, leaving nine Object parameters.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_master_data_for_excel_export_3_0_"& _ 
        "N", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_master_data_for_excel_export_3_0_N(ByVal company_id As Object, ByVal company_key As Object, ByVal strTool_id As Object, ByVal fromDate As Object, ByVal toDate As Object, ByVal fromPart As Object, ByVal toPart As Object, ByVal fromMachine As Object, ByVal toMachine As Object) As System.Data.DataSet
        ' With the range gone the indices shift: fromDate is at index 3 here against 5 in the
        ' eleven-value calls, and toMachine at 8 instead of 10. Argument arrays therefore cannot
        ' be copied between these methods.
        Dim results() As Object = Me.Invoke("fensavo_get_master_data_for_excel_export_3_0_N", New Object() {company_id, company_key, strTool_id, fromDate, toDate, fromPart, toPart, fromMachine, toMachine})
        ' As elsewhere, only element 0 is read and cast, and a Nothing result comes back as
        ' Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
End Class
