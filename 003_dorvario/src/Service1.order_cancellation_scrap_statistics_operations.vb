' Client-side SOAP proxy members that call remote operations for scrap statistics (by date range
' and by card number), good-quantity transactions, operator presence at a machine, order done
' status, order cancellation info, and creating order cancellations. Each operation is reachable
' three ways: a blocking call through Invoke, a Begin/End pair through BeginInvoke and EndInvoke,
' and an event-based call through InvokeAsync, whose completion runs a private handler that raises
' that operation's Completed event. Every operation takes the same two leading company arguments.
' Every blocking call and End method returns element 0 of the response array, cast to the declared
' type. Per-operation state is a lazily created completion delegate and the Completed event's
' handler list, both held on the instance alongside what the inherited protocol class keeps, such
' as the endpoint.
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
    ''' The first attribute argument becomes the SOAPAction header. With Literal use and Wrapped
    ''' style, the arguments travel as child elements named after the parameters, inside an element
    ''' named after the method, in the request namespace. Renaming a parameter or the method
    ''' therefore changes the XML the server receives, even though callers still compile unchanged.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_scrap_statistics_by_date_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_scrap_statistics_by_date_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal dtDate As Date, ByVal dtEnd_time As Date, ByVal shifts_back As Integer) As System.Data.DataSet
        ' Invoke looks up this method's serialization metadata by the name string, so the string
        ' must equal the method's own name, and the array must list the arguments in declaration
        ' order. The calling thread blocks until a response or timeout. A server fault surfaces
        ' here as a SoapException and a transport failure as a WebException.
        Dim results() As Object = Me.Invoke("fensavo_get_scrap_statistics_by_date_3_0", New Object() {company_id, company_key, machine_id, dtDate, dtEnd_time, shifts_back})
        ' The server's return value sits at index 0, and any out values would follow it. A missing
        ' value casts to Nothing for a DataSet, so callers should test for Nothing before reading
        ' tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Sends the same request but returns at once. The callback may run on another thread when the
    ''' response arrives, and asyncState is handed back on the IAsyncResult so the caller can tell
    ''' its calls apart.
    ''' </summary>
    Public Function Beginfensavo_get_scrap_statistics_by_date_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal dtDate As Date, ByVal dtEnd_time As Date, ByVal shifts_back As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument order must match the blocking call, because both serialize against the same
        ' method metadata found through the name string.
        Return Me.BeginInvoke("fensavo_get_scrap_statistics_by_date_3_0", New Object() {company_id, company_key, machine_id, dtDate, dtEnd_time, shifts_back}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Must receive the IAsyncResult returned by the matching Begin method. It blocks if the call
    ''' is still running, and any SOAP or transport error from the call is thrown here rather than
    ''' from Begin.
    ''' </summary>
    Public Function Endfensavo_get_scrap_statistics_by_date_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The unwrapping is the same as in the blocking call: index 0 holds the return value.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' This overload passes Nothing as the user state, so its completion cannot be told apart from
    ''' other calls started without state, and it cannot be targeted individually by CancelAsync.
    ''' </summary>
    Public Overloads Sub fensavo_get_scrap_statistics_by_date_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal dtDate As Date, ByVal dtEnd_time As Date, ByVal shifts_back As Integer)
        Me.fensavo_get_scrap_statistics_by_date_3_0Async(company_id, company_key, machine_id, dtDate, dtEnd_time, shifts_back, Nothing)
    End Sub
    
    ''' <summary>
    ''' InvokeAsync captures the caller's synchronization context, so a call started on a UI thread
    ''' raises its Completed event back on that thread. A non-null userState is the token that
    ''' CancelAsync uses to cancel this particular call.
    ''' </summary>
    Public Overloads Sub fensavo_get_scrap_statistics_by_date_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal dtDate As Date, ByVal dtEnd_time As Date, ByVal shifts_back As Integer, ByVal userState As Object)
        ' The completion delegate is built on first use and reused by every later event-based call
        ' of this operation on the same instance, instead of being rebuilt per request.
        If (Me.fensavo_get_scrap_statistics_by_date_3_0OperationCompleted Is Nothing) Then
            Me.fensavo_get_scrap_statistics_by_date_3_0OperationCompleted = AddressOf Me.Onfensavo_get_scrap_statistics_by_date_3_0OperationCompleted
        End If
        ' When the call ends, the protocol invokes the cached delegate with an
        ' InvokeCompletedEventArgs that carries the results array, any error, the cancelled flag
        ' and the userState given here.
        Me.InvokeAsync("fensavo_get_scrap_statistics_by_date_3_0", New Object() {company_id, company_key, machine_id, dtDate, dtEnd_time, shifts_back}, Me.fensavo_get_scrap_statistics_by_date_3_0OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when an event-based call of this operation finishes. It turns the protocol's generic
    ''' completion arguments into this operation's own Completed event arguments.
    ''' </summary>
    Private Sub Onfensavo_get_scrap_statistics_by_date_3_0OperationCompleted(ByVal arg As Object)
        ' Tests the event's hidden delegate field, which Visual Basic names by appending Event to
        ' the event name. With no subscribers, no cast is done and no argument object is built.
        ' Errors from the call are never thrown here; they only travel in Error.
        If (Not (Me.fensavo_get_scrap_statistics_by_date_3_0CompletedEvent) Is Nothing) Then
            ' InvokeAsync hands this handler an InvokeCompletedEventArgs; any other argument type
            ' would make this cast throw InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are forwarded unchanged, so a subscriber should check
            ' Error and Cancelled before using any result.
            RaiseEvent fensavo_get_scrap_statistics_by_date_3_0Completed(Me, New fensavo_get_scrap_statistics_by_date_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This is a separate server operation from the six-argument by-date call, with its own
    ''' SOAPAction and wrapper element and bolPareto sent as an extra child element. The two are not
    ''' overloads, so choosing one decides which operation the server runs.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_scrap_statistics_by_date_16_1_27", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_scrap_statistics_by_date_16_1_27(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal dtDate As Date, ByVal dtEnd_time As Date, ByVal shifts_back As Integer, ByVal bolPareto As Boolean) As System.Data.DataSet
        ' dtDate and dtEnd_time are written as xsd:dateTime with an offset or Z chosen by each
        ' value's Kind. Local, Utc and Unspecified values with the same clock time can therefore
        ' reach the server as different instants.
        Dim results() As Object = Me.Invoke("fensavo_get_scrap_statistics_by_date_16_1_27", New Object() {company_id, company_key, machine_id, dtDate, dtEnd_time, shifts_back, bolPareto})
        ' A missing return value comes back as Nothing rather than an empty DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' The callback and asyncState are used only on the client; just the seven leading arguments
    ''' are serialized.
    ''' </summary>
    Public Function Beginfensavo_get_scrap_statistics_by_date_16_1_27(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal dtDate As Date, ByVal dtEnd_time As Date, ByVal shifts_back As Integer, ByVal bolPareto As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' bolPareto must stay seventh in the array so that it lines up with the seventh declared
        ' parameter.
        Return Me.BeginInvoke("fensavo_get_scrap_statistics_by_date_16_1_27", New Object() {company_id, company_key, machine_id, dtDate, dtEnd_time, shifts_back, bolPareto}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until the call ends, then rethrows any error the call hit or returns the unwrapped
    ''' DataSet.
    ''' </summary>
    Public Function Endfensavo_get_scrap_statistics_by_date_16_1_27(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState, so this call cannot be cancelled individually.
    ''' </summary>
    Public Overloads Sub fensavo_get_scrap_statistics_by_date_16_1_27Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal dtDate As Date, ByVal dtEnd_time As Date, ByVal shifts_back As Integer, ByVal bolPareto As Boolean)
        Me.fensavo_get_scrap_statistics_by_date_16_1_27Async(company_id, company_key, machine_id, dtDate, dtEnd_time, shifts_back, bolPareto, Nothing)
    End Sub
    
    ''' <summary>
    ''' The Completed event for this operation is separate from the six-argument by-date operation's
    ''' event; subscribers to one are not notified by the other.
    ''' </summary>
    Public Overloads Sub fensavo_get_scrap_statistics_by_date_16_1_27Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal dtDate As Date, ByVal dtEnd_time As Date, ByVal shifts_back As Integer, ByVal bolPareto As Boolean, ByVal userState As Object)
        ' The delegate is created once per instance on the first event-based call.
        If (Me.fensavo_get_scrap_statistics_by_date_16_1_27OperationCompleted Is Nothing) Then
            Me.fensavo_get_scrap_statistics_by_date_16_1_27OperationCompleted = AddressOf Me.Onfensavo_get_scrap_statistics_by_date_16_1_27OperationCompleted
        End If
        ' The argument order matches the blocking call, with userState passed beside the array
        ' rather than inside it, so it is never sent to the server.
        Me.InvokeAsync("fensavo_get_scrap_statistics_by_date_16_1_27", New Object() {company_id, company_key, machine_id, dtDate, dtEnd_time, shifts_back, bolPareto}, Me.fensavo_get_scrap_statistics_by_date_16_1_27OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises this operation's Completed event only when at least one handler is attached.
    ''' </summary>
    Private Sub Onfensavo_get_scrap_statistics_by_date_16_1_27OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_scrap_statistics_by_date_16_1_27CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Whether the call failed, was cancelled or succeeded, the outcome reaches subscribers
            ' only through these arguments.
            RaiseEvent fensavo_get_scrap_statistics_by_date_16_1_27Completed(Me, New fensavo_get_scrap_statistics_by_date_16_1_27CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Looks up scrap statistics by card number alone, with no machine or date range. card_no is
    ''' sent as text exactly as given, with no trimming or validation on the client.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_scrap_statistics_by_card_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_scrap_statistics_by_card_no(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As System.Data.DataSet
        ' The three-element array follows the parameter order; a Nothing card_no is still passed
        ' along to the serializer.
        Dim results() As Object = Me.Invoke("fensavo_get_scrap_statistics_by_card_no", New Object() {company_id, company_key, card_no})
        ' A missing return value casts to Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' The callback and state are kept on the client and are not serialized.
    ''' </summary>
    Public Function Beginfensavo_get_scrap_statistics_by_card_no(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_scrap_statistics_by_card_no", New Object() {company_id, company_key, card_no}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any failure from the call at this point.
    ''' </summary>
    Public Function Endfensavo_get_scrap_statistics_by_card_no(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_scrap_statistics_by_card_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
        Me.fensavo_get_scrap_statistics_by_card_noAsync(company_id, company_key, card_no, Nothing)
    End Sub
    
    ''' <summary>
    ''' The result is delivered through this operation's own Completed event, on the context
    ''' captured when the call starts.
    ''' </summary>
    Public Overloads Sub fensavo_get_scrap_statistics_by_card_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
        If (Me.fensavo_get_scrap_statistics_by_card_noOperationCompleted Is Nothing) Then
            ' The delegate is built once and reused by later calls on this instance.
            Me.fensavo_get_scrap_statistics_by_card_noOperationCompleted = AddressOf Me.Onfensavo_get_scrap_statistics_by_card_noOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_scrap_statistics_by_card_no", New Object() {company_id, company_key, card_no}, Me.fensavo_get_scrap_statistics_by_card_noOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts generic completion arguments into this operation's event arguments.
    ''' </summary>
    Private Sub Onfensavo_get_scrap_statistics_by_card_noOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_scrap_statistics_by_card_noCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers must check Error and Cancelled before reading any result.
            RaiseEvent fensavo_get_scrap_statistics_by_card_noCompleted(Me, New fensavo_get_scrap_statistics_by_card_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes a single dtDate, with no end time and no shifts_back, so any range around that date is
    ''' whatever the server chooses; the client sends only the four arguments.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_good_qty_transactions", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_good_qty_transactions(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal dtDate As Date) As System.Data.DataSet
        ' dtDate is serialized with its Kind, like the by-date statistics calls.
        Dim results() As Object = Me.Invoke("fensavo_get_good_qty_transactions", New Object() {company_id, company_key, machine_id, dtDate})
        ' A missing DataSet comes back as Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Non-blocking start; the matching End method must be called to get the result or the error.
    ''' </summary>
    Public Function Beginfensavo_get_good_qty_transactions(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal dtDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_good_qty_transactions", New Object() {company_id, company_key, machine_id, dtDate}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until completion and rethrows any error.
    ''' </summary>
    Public Function Endfensavo_get_good_qty_transactions(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_good_qty_transactionsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal dtDate As Date)
        Me.fensavo_get_good_qty_transactionsAsync(company_id, company_key, machine_id, dtDate, Nothing)
    End Sub
    
    ''' <summary>
    ''' When started from a UI thread, completion is raised back on that thread.
    ''' </summary>
    Public Overloads Sub fensavo_get_good_qty_transactionsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal dtDate As Date, ByVal userState As Object)
        If (Me.fensavo_get_good_qty_transactionsOperationCompleted Is Nothing) Then
            Me.fensavo_get_good_qty_transactionsOperationCompleted = AddressOf Me.Onfensavo_get_good_qty_transactionsOperationCompleted
        End If
        ' userState travels beside the arguments and is returned in the completion arguments.
        Me.InvokeAsync("fensavo_get_good_qty_transactions", New Object() {company_id, company_key, machine_id, dtDate}, Me.fensavo_get_good_qty_transactionsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the Completed event only when it has subscribers.
    ''' </summary>
    Private Sub Onfensavo_get_good_qty_transactionsOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_good_qty_transactionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_good_qty_transactionsCompleted(Me, New fensavo_get_good_qty_transactionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This operation returns a Boolean rather than a DataSet, so the caller gets a single flag per
    ''' machine.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_operator_present_at_machine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_operator_present_at_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As Boolean
        ' Same three-argument shape as the order done status call but a different SOAPAction, so
        ' the two are not interchangeable.
        Dim results() As Object = Me.Invoke("fensavo_get_operator_present_at_machine", New Object() {company_id, company_key, machine_id})
        ' CType of a missing return value to Boolean yields False, so an absent answer reads the
        ' same as "not present".
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' The callback and state stay on the client.
    ''' </summary>
    Public Function Beginfensavo_get_operator_present_at_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_operator_present_at_machine", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The result is unwrapped the same way as in the blocking call, so a missing value also
    ''' becomes False here.
    ''' </summary>
    Public Function Endfensavo_get_operator_present_at_machine(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_operator_present_at_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_get_operator_present_at_machineAsync(company_id, company_key, machine_id, Nothing)
    End Sub
    
    ''' <summary>
    ''' Each operation keeps its own lazily created delegate, so this call never reuses another
    ''' operation's handler.
    ''' </summary>
    Public Overloads Sub fensavo_get_operator_present_at_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_get_operator_present_at_machineOperationCompleted Is Nothing) Then
            Me.fensavo_get_operator_present_at_machineOperationCompleted = AddressOf Me.Onfensavo_get_operator_present_at_machineOperationCompleted
        End If
        ' Completion goes to the operation's private handler shown next.
        Me.InvokeAsync("fensavo_get_operator_present_at_machine", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_operator_present_at_machineOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' No event arguments are built when nobody is subscribed.
    ''' </summary>
    Private Sub Onfensavo_get_operator_present_at_machineOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_operator_present_at_machineCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Boolean result stays in the forwarded results array until the event arguments
            ' read it.
            RaiseEvent fensavo_get_operator_present_at_machineCompleted(Me, New fensavo_get_operator_present_at_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The SOAPAction and wrapper element carry this operation's name, so it reaches a different
    ''' server method from the one with the same three inputs.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_order_done_status", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_order_done_status(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As Boolean
        ' Same inputs as fensavo_get_order_done_status_16_1_12, but only a yes/no flag comes back.
        ' Switching between the two changes the result type callers must handle.
        Dim results() As Object = Me.Invoke("fensavo_get_order_done_status", New Object() {company_id, company_key, machine_id})
        ' A missing return value becomes False after this cast, the same as an explicit "not
        ' done".
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' The argument order matches the blocking call.
    ''' </summary>
    Public Function Beginfensavo_get_order_done_status(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_order_done_status", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any failure; a missing value becomes False, as in the blocking call.
    ''' </summary>
    Public Function Endfensavo_get_order_done_status(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_order_done_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_get_order_done_statusAsync(company_id, company_key, machine_id, Nothing)
    End Sub
    
    ''' <summary>
    ''' The delegate is created once per instance and then reused.
    ''' </summary>
    Public Overloads Sub fensavo_get_order_done_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_get_order_done_statusOperationCompleted Is Nothing) Then
            Me.fensavo_get_order_done_statusOperationCompleted = AddressOf Me.Onfensavo_get_order_done_statusOperationCompleted
        End If
        ' The completion arguments deliver the raw results array, not yet cast to Boolean.
        Me.InvokeAsync("fensavo_get_order_done_status", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_order_done_statusOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Maps generic completion data to this operation's event arguments.
    ''' </summary>
    Private Sub Onfensavo_get_order_done_statusOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_order_done_statusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers see Error set instead of an exception when the call fails.
            RaiseEvent fensavo_get_order_done_statusCompleted(Me, New fensavo_get_order_done_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Both order-done operations can be called on the same instance, because each has its own
    ''' action, delegate and event.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_order_done_status_16_1_12", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_order_done_status_16_1_12(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
        ' A separate operation from fensavo_get_order_done_status that takes the same three inputs
        ' but returns a DataSet instead of a Boolean.
        Dim results() As Object = Me.Invoke("fensavo_get_order_done_status_16_1_12", New Object() {company_id, company_key, machine_id})
        ' A missing DataSet is returned as Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Same three arguments as the Boolean variant; only the operation name differs.
    ''' </summary>
    Public Function Beginfensavo_get_order_done_status_16_1_12(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_order_done_status_16_1_12", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until done and rethrows any error.
    ''' </summary>
    Public Function Endfensavo_get_order_done_status_16_1_12(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_order_done_status_16_1_12Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_get_order_done_status_16_1_12Async(company_id, company_key, machine_id, Nothing)
    End Sub
    
    ''' <summary>
    ''' Completion is raised through this operation's own event, not through the Boolean variant's
    ''' event.
    ''' </summary>
    Public Overloads Sub fensavo_get_order_done_status_16_1_12Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_get_order_done_status_16_1_12OperationCompleted Is Nothing) Then
            Me.fensavo_get_order_done_status_16_1_12OperationCompleted = AddressOf Me.Onfensavo_get_order_done_status_16_1_12OperationCompleted
        End If
        ' The name string must match the blocking method's name for the metadata lookup.
        Me.InvokeAsync("fensavo_get_order_done_status_16_1_12", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_order_done_status_16_1_12OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the event only when it has subscribers.
    ''' </summary>
    Private Sub Onfensavo_get_order_done_status_16_1_12OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_order_done_status_16_1_12CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_order_done_status_16_1_12Completed(Me, New fensavo_get_order_done_status_16_1_12CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns a string array keyed by card number. Its element count and order are set by the
    ''' server; the client does not check either.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_order_cancellation_info", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_order_cancellation_info(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As String()
        ' card_no is sent as given, with no client-side validation.
        Dim results() As Object = Me.Invoke("fensavo_get_order_cancellation_info", New Object() {company_id, company_key, card_no})
        ' If the response carries no array, the cast yields Nothing rather than an empty array, so
        ' callers should check for Nothing before reading the length.
        Return CType(results(0),String())
    End Function
    
    ''' <summary>
    ''' The callback and state are not serialized.
    ''' </summary>
    Public Function Beginfensavo_get_order_cancellation_info(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_order_cancellation_info", New Object() {company_id, company_key, card_no}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any call failure; a missing array still becomes Nothing.
    ''' </summary>
    Public Function Endfensavo_get_order_cancellation_info(ByVal asyncResult As System.IAsyncResult) As String()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String())
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_order_cancellation_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
        Me.fensavo_get_order_cancellation_infoAsync(company_id, company_key, card_no, Nothing)
    End Sub
    
    ''' <summary>
    ''' The delegate is created on first use and cached on the instance.
    ''' </summary>
    Public Overloads Sub fensavo_get_order_cancellation_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
        If (Me.fensavo_get_order_cancellation_infoOperationCompleted Is Nothing) Then
            Me.fensavo_get_order_cancellation_infoOperationCompleted = AddressOf Me.Onfensavo_get_order_cancellation_infoOperationCompleted
        End If
        ' userState is returned in the completion arguments for matching.
        Me.InvokeAsync("fensavo_get_order_cancellation_info", New Object() {company_id, company_key, card_no}, Me.fensavo_get_order_cancellation_infoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts generic completion arguments into this operation's event arguments.
    ''' </summary>
    Private Sub Onfensavo_get_order_cancellation_infoOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_order_cancellation_infoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers should check Error and Cancelled before using the array.
            RaiseEvent fensavo_get_order_cancellation_infoCompleted(Me, New fensavo_get_order_cancellation_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends planned and good quantities together with the card, machine and ERP reporting
    ''' resource. The client checks nothing: negative values, or good_qty above planned_qty, go out
    ''' as given.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_order_cancellation", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_create_order_cancellation(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal planned_qty As Integer, ByVal good_qty As Integer, ByVal strMachine_id As String, ByVal strErp_reporting_resource As String) As Boolean
        ' The array order must match the parameters, with card_no third and the two quantities
        ' fourth and fifth; swapping planned_qty and good_qty would still compile and serialize,
        ' but with the values under each other's element names.
        Dim results() As Object = Me.Invoke("fensavo_create_order_cancellation", New Object() {company_id, company_key, card_no, planned_qty, good_qty, strMachine_id, strErp_reporting_resource})
        ' A missing Boolean casts to False, indistinguishable from an explicit failure result.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' The callback and state stay on the client; the seven leading arguments are sent.
    ''' </summary>
    Public Function Beginfensavo_create_order_cancellation(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal planned_qty As Integer, ByVal good_qty As Integer, ByVal strMachine_id As String, ByVal strErp_reporting_resource As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_create_order_cancellation", New Object() {company_id, company_key, card_no, planned_qty, good_qty, strMachine_id, strErp_reporting_resource}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until completion and rethrows any error; a missing value becomes False.
    ''' </summary>
    Public Function Endfensavo_create_order_cancellation(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_create_order_cancellationAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal planned_qty As Integer, ByVal good_qty As Integer, ByVal strMachine_id As String, ByVal strErp_reporting_resource As String)
        Me.fensavo_create_order_cancellationAsync(company_id, company_key, card_no, planned_qty, good_qty, strMachine_id, strErp_reporting_resource, Nothing)
    End Sub
    
    ''' <summary>
    ''' Once started, the request cannot be withdrawn by the client; CancelAsync with a non-null
    ''' userState only abandons waiting for the response.
    ''' </summary>
    Public Overloads Sub fensavo_create_order_cancellationAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal planned_qty As Integer, ByVal good_qty As Integer, ByVal strMachine_id As String, ByVal strErp_reporting_resource As String, ByVal userState As Object)
        If (Me.fensavo_create_order_cancellationOperationCompleted Is Nothing) Then
            ' The delegate is created once and reused by later calls on this instance.
            Me.fensavo_create_order_cancellationOperationCompleted = AddressOf Me.Onfensavo_create_order_cancellationOperationCompleted
        End If
        ' userState travels beside the array and is never sent to the server.
        Me.InvokeAsync("fensavo_create_order_cancellation", New Object() {company_id, company_key, card_no, planned_qty, good_qty, strMachine_id, strErp_reporting_resource}, Me.fensavo_create_order_cancellationOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Maps the completion data to this operation's own event arguments.
    ''' </summary>
    Private Sub Onfensavo_create_order_cancellationOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_create_order_cancellationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Whether the cancellation was created is known only after a subscriber checks Error
            ' and Cancelled and then reads the result.
            RaiseEvent fensavo_create_order_cancellationCompleted(Me, New fensavo_create_order_cancellationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The reason is serialized as the enumeration's XML text rather than its numeric value, so
    ''' cancellation_reasons members, or their XML mappings, must keep names the server accepts.
    ''' This is a separate server operation from fensavo_create_order_cancellation and returns an
    ''' Integer instead of a Boolean.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_order_cancellation_16_1_29", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_create_order_cancellation_16_1_29(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal planned_qty As Integer, ByVal good_qty As Integer, ByVal strMachine_id As String, ByVal strErp_reporting_resource As String, ByVal crCancellation_reason As cancellation_reasons) As Integer
        ' crCancellation_reason is appended last, after the same seven arguments the Boolean
        ' variant sends, so its position in the array must stay eighth.
        Dim results() As Object = Me.Invoke("fensavo_create_order_cancellation_16_1_29", New Object() {company_id, company_key, card_no, planned_qty, good_qty, strMachine_id, strErp_reporting_resource, crCancellation_reason})
        ' A missing return value casts to 0, so callers cannot tell it apart from a server reply
        ' of 0.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' The callback and state are not serialized; only the eight leading arguments are sent.
    ''' </summary>
    Public Function Beginfensavo_create_order_cancellation_16_1_29(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal planned_qty As Integer, ByVal good_qty As Integer, ByVal strMachine_id As String, ByVal strErp_reporting_resource As String, ByVal crCancellation_reason As cancellation_reasons, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_create_order_cancellation_16_1_29", New Object() {company_id, company_key, card_no, planned_qty, good_qty, strMachine_id, strErp_reporting_resource, crCancellation_reason}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until done and rethrows any call failure; a missing value becomes 0.
    ''' </summary>
    Public Function Endfensavo_create_order_cancellation_16_1_29(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState, so this call cannot be cancelled individually.
    ''' </summary>
    Public Overloads Sub fensavo_create_order_cancellation_16_1_29Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal planned_qty As Integer, ByVal good_qty As Integer, ByVal strMachine_id As String, ByVal strErp_reporting_resource As String, ByVal crCancellation_reason As cancellation_reasons)
        Me.fensavo_create_order_cancellation_16_1_29Async(company_id, company_key, card_no, planned_qty, good_qty, strMachine_id, strErp_reporting_resource, crCancellation_reason, Nothing)
    End Sub
    
    ''' <summary>
    ''' Completion is raised through this operation's own event, on the context captured at the
    ''' start.
    ''' </summary>
    Public Overloads Sub fensavo_create_order_cancellation_16_1_29Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal planned_qty As Integer, ByVal good_qty As Integer, ByVal strMachine_id As String, ByVal strErp_reporting_resource As String, ByVal crCancellation_reason As cancellation_reasons, ByVal userState As Object)
        ' The completion delegate is created once per instance and reused for later calls.
        If (Me.fensavo_create_order_cancellation_16_1_29OperationCompleted Is Nothing) Then
            Me.fensavo_create_order_cancellation_16_1_29OperationCompleted = AddressOf Me.Onfensavo_create_order_cancellation_16_1_29OperationCompleted
        End If
        ' The arguments go in the same order as the blocking call, and userState is returned with
        ' the completion arguments.
        Me.InvokeAsync("fensavo_create_order_cancellation_16_1_29", New Object() {company_id, company_key, card_no, planned_qty, good_qty, strMachine_id, strErp_reporting_resource, crCancellation_reason}, Me.fensavo_create_order_cancellation_16_1_29OperationCompleted, userState)
    End Sub
    
End Class
