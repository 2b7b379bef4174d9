' Client-side SOAP proxy methods that call remote statistics operations on a web service and
' return each reply as a DataSet. Most operations can be called three ways: a blocking method
' built on Invoke, a Begin/End pair built on BeginInvoke and EndInvoke for IAsyncResult callers,
' and an event-based pair built on InvokeAsync. In the event-based pair, a private
' On…OperationCompleted handler raises a typed Completed event. Each call packs its arguments into
' an object array in parameter order, and the base class serializes that array as a literal,
' wrapped SOAP body for the named operation. Each operation lazily fills its own
' completion-delegate field, and results reach only handlers subscribed to the matching Completed
' event when the call finishes.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Data


Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Starts the call without blocking. The completion delegate is created on the first call and
    ''' kept in the field, so later calls reuse one delegate instead of allocating a new one each
    ''' time. userState travels unchanged to the Completed event's UserState, and it is the key that
    ''' HttpWebClientProtocol.CancelAsync uses to cancel this particular call.
    ''' </summary>
    Public Overloads Sub fensavo_get_statistics_my_machines_dateAsync(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal start_date As String, ByVal stop_date As String, ByVal userState As Object)
        If (Me.fensavo_get_statistics_my_machines_dateOperationCompleted Is Nothing) Then
            Me.fensavo_get_statistics_my_machines_dateOperationCompleted = AddressOf Me.Onfensavo_get_statistics_my_machines_dateOperationCompleted
        End If
        ' The operation name must match, character for character, a method of this class that
        ' carries SoapDocumentMethodAttribute, because the base class looks the method up by this
        ' string to learn how to serialize the five strings. It names the unsuffixed date
        ' operation, not the _3_0_I operation that follows.
        Me.InvokeAsync("fensavo_get_statistics_my_machines_date", New Object() {company_id, company_key, who, start_date, stop_date}, Me.fensavo_get_statistics_my_machines_dateOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the asynchronous call finishes, on the synchronization context that was current
    ''' when InvokeAsync was called. If no handler is attached to the Completed event, the reply is
    ''' dropped without notice, including any error.
    ''' </summary>
    Private Sub Onfensavo_get_statistics_my_machines_dateOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_statistics_my_machines_dateCompletedEvent) Is Nothing) Then
            ' arg is the InvokeCompletedEventArgs built by the base class. Results holds the reply
            ' values, and Error is set instead when the call failed or faulted, so handlers must
            ' check Error and Cancelled before they use the result.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_statistics_my_machines_dateCompleted(Me, New fensavo_get_statistics_my_machines_dateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The SOAP action and the request and response namespaces must match what the service
    ''' publishes. Literal use with Wrapped style means the five parameters are serialized as child
    ''' elements of one element named after the operation, in the order of this parameter list.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_statistics_my_machines_date_3_0_I", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_statistics_my_machines_date_3_0_I(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal start_date As String, ByVal stop_date As String) As System.Data.DataSet
        ' Blocks until the reply arrives. The array order must mirror this method's parameter
        ' order, because the base class maps array slots to the attributed method's parameters by
        ' position. A SOAP fault from the server surfaces here as a SoapException.
        Dim results() As Object = Me.Invoke("fensavo_get_statistics_my_machines_date_3_0_I", New Object() {company_id, company_key, who, start_date, stop_date})
        ' results(0) is the return value. CType throws InvalidCastException if the reply is
        ' anything other than a DataSet, and a Nothing result passes through as Nothing, so
        ' callers should test for it.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Sends the same request as the blocking method and returns at once. callback runs when the
    ''' reply is in, and asyncState comes back as IAsyncResult.AsyncState. The returned IAsyncResult
    ''' must be passed to the matching End method to obtain the DataSet.
    ''' </summary>
    Public Function Beginfensavo_get_statistics_my_machines_date_3_0_I(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal start_date As String, ByVal stop_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_statistics_my_machines_date_3_0_I", New Object() {company_id, company_key, who, start_date, stop_date}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_statistics_my_machines_date_3_0_I(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke waits if the call is still running. It rethrows any transport error or SOAP
        ' fault from the call, so exceptions appear here rather than in the Begin method.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState. With no state object, the caller cannot single this call out
    ''' for CancelAsync or tell it apart from other calls in the Completed handler.
    ''' </summary>
    Public Overloads Sub fensavo_get_statistics_my_machines_date_3_0_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal start_date As String, ByVal stop_date As String)
        Me.fensavo_get_statistics_my_machines_date_3_0_IAsync(company_id, company_key, who, start_date, stop_date, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_statistics_my_machines_date_3_0_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal start_date As String, ByVal stop_date As String, ByVal userState As Object)
        If (Me.fensavo_get_statistics_my_machines_date_3_0_IOperationCompleted Is Nothing) Then
            Me.fensavo_get_statistics_my_machines_date_3_0_IOperationCompleted = AddressOf Me.Onfensavo_get_statistics_my_machines_date_3_0_IOperationCompleted
        End If
        ' Uses the same operation name and argument order as the blocking method, so both paths
        ' send an identical request.
        Me.InvokeAsync("fensavo_get_statistics_my_machines_date_3_0_I", New Object() {company_id, company_key, who, start_date, stop_date}, Me.fensavo_get_statistics_my_machines_date_3_0_IOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_statistics_my_machines_date_3_0_IOperationCompleted(ByVal arg As Object)
        ' The event field is tested explicitly so that the typed event args are allocated only
        ' when at least one handler is listening.
        If (Not (Me.fensavo_get_statistics_my_machines_date_3_0_ICompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_statistics_my_machines_date_3_0_ICompleted(Me, New fensavo_get_statistics_my_machines_date_3_0_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The two string halves are joined into one constant at compile time, so the line split must
    ''' not add spaces or characters to the action.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_statistics_stop_reason_per_machine_my_" & _ 
        "machine_start_and_stop_date_3_0_D", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_statistics_stop_reason_per_machine_my_machine_start_and_stop_date_3_0_D(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal start_date As String, ByVal stop_date As String) As System.Data.DataSet
        ' Takes the same five strings as the _3_0_I operation. The start and stop dates are passed
        ' through as plain strings, with no parsing or range check on this side, so their format
        ' is whatever the server accepts.
        Dim results() As Object = Me.Invoke("fensavo_get_statistics_stop_reason_per_machine_my_machine_start_and_stop_date_3_0_D", New Object() {company_id, company_key, who, start_date, stop_date})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' The argument array must match the blocking method's array slot for slot, or the asynchronous
    ''' and blocking paths would send different requests.
    ''' </summary>
    Public Function Beginfensavo_get_statistics_stop_reason_per_machine_my_machine_start_and_stop_date_3_0_D(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal start_date As String, ByVal stop_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_statistics_stop_reason_per_machine_my_machine_start_and_stop_date_3_0_D", New Object() {company_id, company_key, who, start_date, stop_date}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_statistics_stop_reason_per_machine_my_machine_start_and_stop_date_3_0_D(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' The attributed method has no ByRef parameters, so the results array carries only the
        ' return value in slot 0.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_statistics_stop_reason_per_machine_my_machine_start_and_stop_date_3_0_DAsync(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal start_date As String, ByVal stop_date As String)
        ' Passes Nothing as userState to the six-argument overload below.
        Me.fensavo_get_statistics_stop_reason_per_machine_my_machine_start_and_stop_date_3_0_DAsync(company_id, company_key, who, start_date, stop_date, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_statistics_stop_reason_per_machine_my_machine_start_and_stop_date_3_0_DAsync(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal start_date As String, ByVal stop_date As String, ByVal userState As Object)
        ' Each operation owns its own completion field, so the delegate created here only ever
        ' serves this operation's calls.
        If (Me.fensavo_get_statistics_stop_reason_per_machine_my_machine_start_and_stop_date_3_0_DOperationCompleted Is Nothing) Then
            Me.fensavo_get_statistics_stop_reason_per_machine_my_machine_start_and_stop_date_3_0_DOperationCompleted = AddressOf Me.Onfensavo_get_statistics_stop_reason_per_machine_my_machine_start_and_stop_date_3_0_DOperationCompleted
        End If
        ' The name is split across two lines but must join to exactly the name used by the
        ' blocking call, because InvokeAsync finds the attributed method by this string.
        Me.InvokeAsync("fensavo_get_statistics_stop_reason_per_machine_my_machine_start_and_stop_date" & _ 
                "_3_0_D", New Object() {company_id, company_key, who, start_date, stop_date}, Me.fensavo_get_statistics_stop_reason_per_machine_my_machine_start_and_stop_date_3_0_DOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_statistics_stop_reason_per_machine_my_machine_start_and_stop_date_3_0_DOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_statistics_stop_reason_per_machine_my_machine_start_and_stop_date_3_0_DCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args receive the Results, Error, Cancelled and UserState values unchanged
            ' from the base class.
            RaiseEvent fensavo_get_statistics_stop_reason_per_machine_my_machine_start_and_stop_date_3_0_DCompleted(Me, New fensavo_get_statistics_stop_reason_per_machine_my_machine_start_and_stop_date_3_0_DCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' C, D and E differ only in the operation name they call. Each takes the same two integers,
    ''' choice and intervall, whose meaning is decided by the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_statistics_stop_reason_per_machine_my_" & _ 
        "machine_3_0_C", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal who As String) As System.Data.DataSet
        ' choice and intervall go into the array as boxed Integers between the strings. The
        ' interleaved order, two strings, two integers, then who, must follow the parameter list
        ' exactly.
        Dim results() As Object = Me.Invoke("fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_C", New Object() {company_id, company_key, choice, intervall, who})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same five-slot array as the blocking C call. Reordering the integers here alone would
        ' make the Begin path send different values than the blocking path.
        Return Me.BeginInvoke("fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_C", New Object() {company_id, company_key, choice, intervall, who}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_C(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' If the server's reply held no DataSet, the cast on the next line yields Nothing or
        ' throws, depending on what came back.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal who As String)
        ' Passes Nothing as userState. A handler for the C Completed event then sees Nothing in
        ' UserState.
        Me.fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_CAsync(company_id, company_key, choice, intervall, who, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal who As String, ByVal userState As Object)
        ' Lazy creation keeps one delegate for the life of this proxy instance, shared by every
        ' overlapping C call.
        If (Me.fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_COperationCompleted Is Nothing) Then
            Me.fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_COperationCompleted = AddressOf Me.Onfensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_COperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_C", New Object() {company_id, company_key, choice, intervall, who}, Me.fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_COperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for C. It forwards to the C Completed event only, so handlers on the D or
    ''' E events never see C results.
    ''' </summary>
    Private Sub Onfensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_COperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_CCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_CCompleted(Me, New fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_statistics_stop_reason_per_machine_my_" & _ 
        "machine_3_0_D", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_D(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal who As String) As System.Data.DataSet
        ' Same parameters and array as the C operation; only the operation name sent differs.
        Dim results() As Object = Me.Invoke("fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_D", New Object() {company_id, company_key, choice, intervall, who})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_D(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' callback may run on a thread-pool thread. Unlike the event-based path, no
        ' synchronization context is involved here.
        Return Me.BeginInvoke("fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_D", New Object() {company_id, company_key, choice, intervall, who}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_D(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Passing an IAsyncResult from a different operation's Begin method into this End method
        ' is not supported by the base class.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_DAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal who As String)
        ' Passes Nothing as userState to the six-argument D overload.
        Me.fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_DAsync(company_id, company_key, choice, intervall, who, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_DAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal who As String, ByVal userState As Object)
        If (Me.fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_DOperationCompleted Is Nothing) Then
            Me.fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_DOperationCompleted = AddressOf Me.Onfensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_DOperationCompleted
        End If
        ' D name and five-slot array. The integers stay boxed as Integer, so the server receives
        ' them as integer elements.
        Me.InvokeAsync("fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_D", New Object() {company_id, company_key, choice, intervall, who}, Me.fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_DOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_DOperationCompleted(ByVal arg As Object)
        ' Completion handler for D. Nothing happens if no handler is attached to the D Completed
        ' event.
        If (Not (Me.fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_DCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_DCompleted(Me, New fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_DCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' E operation, with the same parameter shape as C and D.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_statistics_stop_reason_per_machine_my_" & _ 
        "machine_3_0_E", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_E(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal who As String) As System.Data.DataSet
        ' The blocking E call. Any SOAP fault is raised as a SoapException before the cast on the
        ' next line runs.
        Dim results() As Object = Me.Invoke("fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_E", New Object() {company_id, company_key, choice, intervall, who})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_E(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts E without blocking. asyncState is returned untouched through the IAsyncResult.
        Return Me.BeginInvoke("fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_E", New Object() {company_id, company_key, choice, intervall, who}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_E(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for E to finish if needed, then returns its results.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_EAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal who As String)
        ' Passes Nothing as userState to the six-argument E overload.
        Me.fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_EAsync(company_id, company_key, choice, intervall, who, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_EAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal who As String, ByVal userState As Object)
        If (Me.fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_EOperationCompleted Is Nothing) Then
            Me.fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_EOperationCompleted = AddressOf Me.Onfensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_EOperationCompleted
        End If
        ' E operation name, with the same array as the blocking E call.
        Me.InvokeAsync("fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_E", New Object() {company_id, company_key, choice, intervall, who}, Me.fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_EOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_EOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_ECompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the base-class args in the E-specific event args and raises the E Completed
            ' event.
            RaiseEvent fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_ECompleted(Me, New fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_ECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The department, zone and per-machine category operations share one shape: two strings,
    ''' choice, a filter string, stop_reason and intervall, in that order, giving six array slots.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_stop_reason_per_machine_department", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_stop_reason_per_machine_department(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department As String, ByVal stop_reason As String, ByVal intervall As Integer) As System.Data.DataSet
        ' department and stop_reason are both strings, so swapping them would still compile but
        ' would send each value to the wrong element.
        Dim results() As Object = Me.Invoke("fensavo_get_stop_reason_per_machine_department", New Object() {company_id, company_key, choice, department, stop_reason, intervall})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_stop_reason_per_machine_department(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department As String, ByVal stop_reason As String, ByVal intervall As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The six-slot array must match the blocking call above, with department fourth and
        ' stop_reason fifth.
        Return Me.BeginInvoke("fensavo_get_stop_reason_per_machine_department", New Object() {company_id, company_key, choice, department, stop_reason, intervall}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_stop_reason_per_machine_department(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Casts slot 0 to a DataSet, as the blocking department call does.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_stop_reason_per_machine_departmentAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department As String, ByVal stop_reason As String, ByVal intervall As Integer)
        ' Passes Nothing as userState to the seven-argument department overload.
        Me.fensavo_get_stop_reason_per_machine_departmentAsync(company_id, company_key, choice, department, stop_reason, intervall, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_stop_reason_per_machine_departmentAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department As String, ByVal stop_reason As String, ByVal intervall As Integer, ByVal userState As Object)
        ' Lazily creates the department completion delegate, kept separate from every other
        ' operation's delegate.
        If (Me.fensavo_get_stop_reason_per_machine_departmentOperationCompleted Is Nothing) Then
            Me.fensavo_get_stop_reason_per_machine_departmentOperationCompleted = AddressOf Me.Onfensavo_get_stop_reason_per_machine_departmentOperationCompleted
        End If
        ' The department request has the same six slots as the blocking call.
        Me.InvokeAsync("fensavo_get_stop_reason_per_machine_department", New Object() {company_id, company_key, choice, department, stop_reason, intervall}, Me.fensavo_get_stop_reason_per_machine_departmentOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_stop_reason_per_machine_departmentOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_stop_reason_per_machine_departmentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the department Completed event with the base-class values unchanged.
            RaiseEvent fensavo_get_stop_reason_per_machine_departmentCompleted(Me, New fensavo_get_stop_reason_per_machine_departmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_stop_reason_per_machine_zone", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_stop_reason_per_machine_zone(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal zone As String, ByVal stop_reason As String, ByVal intervall As Integer) As System.Data.DataSet
        ' Same layout as the department call, with zone in the fourth slot. zone and stop_reason
        ' are both strings, so their order can only be checked by reading the code.
        Dim results() As Object = Me.Invoke("fensavo_get_stop_reason_per_machine_zone", New Object() {company_id, company_key, choice, zone, stop_reason, intervall})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_stop_reason_per_machine_zone(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal zone As String, ByVal stop_reason As String, ByVal intervall As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Asynchronous zone request with the same six-slot order.
        Return Me.BeginInvoke("fensavo_get_stop_reason_per_machine_zone", New Object() {company_id, company_key, choice, zone, stop_reason, intervall}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_stop_reason_per_machine_zone(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Returns the zone result, or rethrows the zone call's error.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_stop_reason_per_machine_zoneAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal zone As String, ByVal stop_reason As String, ByVal intervall As Integer)
        ' Passes Nothing as userState to the seven-argument zone overload.
        Me.fensavo_get_stop_reason_per_machine_zoneAsync(company_id, company_key, choice, zone, stop_reason, intervall, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_stop_reason_per_machine_zoneAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal zone As String, ByVal stop_reason As String, ByVal intervall As Integer, ByVal userState As Object)
        If (Me.fensavo_get_stop_reason_per_machine_zoneOperationCompleted Is Nothing) Then
            Me.fensavo_get_stop_reason_per_machine_zoneOperationCompleted = AddressOf Me.Onfensavo_get_stop_reason_per_machine_zoneOperationCompleted
        End If
        ' The zone name and array must stay in step with the blocking zone call.
        Me.InvokeAsync("fensavo_get_stop_reason_per_machine_zone", New Object() {company_id, company_key, choice, zone, stop_reason, intervall}, Me.fensavo_get_stop_reason_per_machine_zoneOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_stop_reason_per_machine_zoneOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_stop_reason_per_machine_zoneCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the zone Completed event.
            RaiseEvent fensavo_get_stop_reason_per_machine_zoneCompleted(Me, New fensavo_get_stop_reason_per_machine_zoneCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_stop_reason_per_machine_category", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_stop_reason_per_machine_category(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal category As String, ByVal stop_reason As String, ByVal intervall As Integer) As System.Data.DataSet
        ' category sits fourth in this call but third in fensavo_get_statistics_category, so the
        ' two arrays are not interchangeable.
        Dim results() As Object = Me.Invoke("fensavo_get_stop_reason_per_machine_category", New Object() {company_id, company_key, choice, category, stop_reason, intervall})
        ' Cast of the single return value, with the same Nothing and InvalidCastException
        ' behaviour as the other blocking calls.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_stop_reason_per_machine_category(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal category As String, ByVal stop_reason As String, ByVal intervall As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same order as the blocking per-machine category call, with category fourth.
        Return Me.BeginInvoke("fensavo_get_stop_reason_per_machine_category", New Object() {company_id, company_key, choice, category, stop_reason, intervall}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_stop_reason_per_machine_category(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for the per-machine category call if needed and rethrows any failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_stop_reason_per_machine_categoryAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal category As String, ByVal stop_reason As String, ByVal intervall As Integer)
        ' Passes Nothing as userState to the seven-argument category overload.
        Me.fensavo_get_stop_reason_per_machine_categoryAsync(company_id, company_key, choice, category, stop_reason, intervall, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_stop_reason_per_machine_categoryAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal category As String, ByVal stop_reason As String, ByVal intervall As Integer, ByVal userState As Object)
        If (Me.fensavo_get_stop_reason_per_machine_categoryOperationCompleted Is Nothing) Then
            Me.fensavo_get_stop_reason_per_machine_categoryOperationCompleted = AddressOf Me.Onfensavo_get_stop_reason_per_machine_categoryOperationCompleted
        End If
        ' The per-machine category request has the same six slots as its blocking call.
        Me.InvokeAsync("fensavo_get_stop_reason_per_machine_category", New Object() {company_id, company_key, choice, category, stop_reason, intervall}, Me.fensavo_get_stop_reason_per_machine_categoryOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_stop_reason_per_machine_categoryOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_stop_reason_per_machine_categoryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the per-machine category Completed event.
            RaiseEvent fensavo_get_stop_reason_per_machine_categoryCompleted(Me, New fensavo_get_stop_reason_per_machine_categoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This operation takes no stop_reason, so its wrapped request has five child elements instead
    ''' of six.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_statistics_category", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_statistics_category(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal choice As Integer, ByVal intervall As Integer) As System.Data.DataSet
        ' Five-slot array, with category before the choice and intervall integers.
        Dim results() As Object = Me.Invoke("fensavo_get_statistics_category", New Object() {company_id, company_key, category, choice, intervall})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_statistics_category(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Must keep the same five-slot order as the blocking call above.
        Return Me.BeginInvoke("fensavo_get_statistics_category", New Object() {company_id, company_key, category, choice, intervall}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_statistics_category(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Returns the category statistics DataSet, or rethrows the failure of the call started by
        ' the Begin method.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState to the six-argument overload of the same name.
    ''' </summary>
    Public Overloads Sub fensavo_get_statistics_categoryAsync(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal choice As Integer, ByVal intervall As Integer)
        Me.fensavo_get_statistics_categoryAsync(company_id, company_key, category, choice, intervall, Nothing)
    End Sub
    
End Class
