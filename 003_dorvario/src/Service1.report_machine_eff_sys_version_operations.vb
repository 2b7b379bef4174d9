' Client calls to remote SOAP operations over HTTP. Five operations save data and return the
' service's string reply: a system version, a full count per machine, and three tool consumption
' history variants. Four operations fetch machine efficiency and time-axis reports as DataSets.
' Every call ends in one of the base class's Invoke, BeginInvoke or InvokeAsync methods, reached
' through a blocking call, a Begin/End pair built on IAsyncResult, or an event-based Async call
' whose completion goes through a private handler to a public Completed event. Each operation's
' name string and argument array must match the attributed proxy method exactly, and each
' event-based operation keeps one completion delegate that is created lazily and reused.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Document/literal wrapped binding. The request body is one element named after the operation,
    ''' in the request namespace, with one child element per parameter named after that parameter,
    ''' so renaming a parameter here changes the XML the service receives. The first attribute
    ''' argument is sent as the SOAPAction header of every request.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_save_sys_version", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_save_sys_version(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal app As String, ByVal version As String, ByVal last_update As Date) As String
        ' Invoke finds this method by the name string, so the string and the method name must stay
        ' identical. It then serializes the array by position against this method's parameters,
        ' posts the request and blocks until the reply arrives. A SOAP fault from the service
        ' surfaces here as an exception. last_update is a Date and is sent as an xs:dateTime
        ' value.
        Dim results() As Object = Me.Invoke("fensavo_save_sys_version", New Object() {company_id, company_key, who, app, version, last_update})
        ' The first element of results is the deserialized return value. The string the service
        ' sends back is passed to the caller without parsing, so any status meaning it carries
        ' must be read by callers.
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Starts the same request without blocking and returns at once. If callback is given, it runs
    ''' when the reply is in, and asyncState is exposed as the returned result's AsyncState. Each
    ''' Begin call should be matched by one End call with the IAsyncResult it returned, or the reply
    ''' and any error are never collected.
    ''' </summary>
    Public Function Beginfensavo_save_sys_version(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal app As String, ByVal version As String, ByVal last_update As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_save_sys_version", New Object() {company_id, company_key, who, app, version, last_update}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Must receive the IAsyncResult from the matching Begin call of this same operation, because
    ''' the reply is decoded against this operation's return type.
    ''' </summary>
    Public Function Endfensavo_save_sys_version(ByVal asyncResult As System.IAsyncResult) As String
        ' EndInvoke blocks if the request is still running and rethrows any fault or transport
        ' error from it, so callers see exceptions here rather than in Begin.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Shorthand that passes Nothing as userState. Completion handlers then get Nothing back as
    ''' UserState and cannot use it to tell overlapping calls apart.
    ''' </summary>
    Public Overloads Sub fensavo_save_sys_versionAsync(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal app As String, ByVal version As String, ByVal last_update As Date)
        Me.fensavo_save_sys_versionAsync(company_id, company_key, who, app, version, last_update, Nothing)
    End Sub

    Public Overloads Sub fensavo_save_sys_versionAsync(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal app As String, ByVal version As String, ByVal last_update As Date, ByVal userState As Object)
        ' The completion delegate is built on first use and kept in a field, so every later call
        ' of this operation reuses the same delegate instead of allocating a new one.
        If (Me.fensavo_save_sys_versionOperationCompleted Is Nothing) Then
            Me.fensavo_save_sys_versionOperationCompleted = AddressOf Me.Onfensavo_save_sys_versionOperationCompleted
        End If
        ' InvokeAsync returns at once. The base class captures the caller's synchronization
        ' context, so the completion delegate runs on that context, such as the UI thread of a
        ' forms application, and handlers can touch controls directly.
        Me.InvokeAsync("fensavo_save_sys_version", New Object() {company_id, company_key, who, app, version, last_update}, Me.fensavo_save_sys_versionOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs once for each finished InvokeAsync call of this operation. arg is the completion object
    ''' built by the base class, and it holds the results array, the error, the cancelled flag and
    ''' the caller's userState.
    ''' </summary>
    Private Sub Onfensavo_save_sys_versionOperationCompleted(ByVal arg As Object)
        ' fensavo_save_sys_versionCompletedEvent is the backing field VB creates for the
        ' fensavo_save_sys_versionCompleted event. It is Nothing while no handler is attached. In
        ' that case neither the result nor any error of the call is reported anywhere.
        If (Not (Me.fensavo_save_sys_versionCompletedEvent) Is Nothing) Then
            ' The cast holds because this handler is wired to InvokeAsync, whose completion
            ' argument is of this type.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are passed through unchanged. A handler should check both before
            ' reading the result, because a failed or cancelled call has no usable return value.
            RaiseEvent fensavo_save_sys_versionCompleted(Me, New fensavo_save_sys_versionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Same binding style as the system version operation. Only the SOAPAction and the operation
    ''' name differ.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_save_full_D0_count", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_save_full_D0_count(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal full_D0_count As Double) As String
        ' Four values in parameter order. full_D0_count is a Double and is sent as xs:double, so
        ' fractional values pass through without rounding on this side.
        Dim results() As Object = Me.Invoke("fensavo_save_full_D0_count", New Object() {company_id, company_key, machine_id, full_D0_count})
        ' A reply element that the service leaves empty comes back as Nothing, and the cast keeps
        ' it Nothing rather than turning it into an empty string.
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Non-blocking form of the same request. asyncState is handed back on the returned
    ''' IAsyncResult for the caller's own bookkeeping.
    ''' </summary>
    Public Function Beginfensavo_save_full_D0_count(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal full_D0_count As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_save_full_D0_count", New Object() {company_id, company_key, machine_id, full_D0_count}, callback, asyncState)
    End Function

    Public Function Endfensavo_save_full_D0_count(ByVal asyncResult As System.IAsyncResult) As String
        ' Blocks until the request started by the matching Begin call finishes, and throws if that
        ' request failed.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Forwards to the overload below with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_save_full_D0_countAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal full_D0_count As Double)
        Me.fensavo_save_full_D0_countAsync(company_id, company_key, machine_id, full_D0_count, Nothing)
    End Sub

    Public Overloads Sub fensavo_save_full_D0_countAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal full_D0_count As Double, ByVal userState As Object)
        ' Lazily creates the completion delegate for this operation, the same way the other
        ' event-based calls do.
        If (Me.fensavo_save_full_D0_countOperationCompleted Is Nothing) Then
            Me.fensavo_save_full_D0_countOperationCompleted = AddressOf Me.Onfensavo_save_full_D0_countOperationCompleted
        End If
        ' Non-blocking. The outcome is reported only through the completion handler and its event,
        ' never through a return value.
        Me.InvokeAsync("fensavo_save_full_D0_count", New Object() {company_id, company_key, machine_id, full_D0_count}, Me.fensavo_save_full_D0_countOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_save_full_D0_countOperationCompleted(ByVal arg As Object)
        ' The event's backing field is Nothing until a handler is attached, and the test reads it
        ' once at completion time.
        If (Not (Me.fensavo_save_full_D0_countCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args are built from the four base-class values in the fixed order results,
            ' error, cancelled, user state.
            RaiseEvent fensavo_save_full_D0_countCompleted(Me, New fensavo_save_full_D0_countCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Binding for the first of three tool consumption history operations. The three differ in
    ''' operation name and, in one case, in the type of card_no.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_save_consumption_tool_history", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_save_consumption_tool_history(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal tool_id As String, ByVal tool_description As String, ByVal card_no As Integer, ByVal date_time As Date, ByVal activity As String, ByVal original_position As String, ByVal used_position As String, ByVal prod_qty As Double, ByVal shift As Integer) As String
        ' Twelve values in parameter order. card_no and shift are Integers, date_time is a Date
        ' sent as xs:dateTime, and prod_qty is a Double. Every string field is sent as given, with
        ' no trimming or validation here.
        Dim results() As Object = Me.Invoke("fensavo_save_consumption_tool_history", New Object() {company_id, company_key, machine_id, tool_id, tool_description, card_no, date_time, activity, original_position, used_position, prod_qty, shift})
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Begin form of the same twelve-value request. The argument array must keep exactly the order
    ''' used by the blocking call.
    ''' </summary>
    Public Function Beginfensavo_save_consumption_tool_history(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal tool_id As String, ByVal tool_description As String, ByVal card_no As Integer, ByVal date_time As Date, ByVal activity As String, ByVal original_position As String, ByVal used_position As String, ByVal prod_qty As Double, ByVal shift As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_save_consumption_tool_history", New Object() {company_id, company_key, machine_id, tool_id, tool_description, card_no, date_time, activity, original_position, used_position, prod_qty, shift}, callback, asyncState)
    End Function

    Public Function Endfensavo_save_consumption_tool_history(ByVal asyncResult As System.IAsyncResult) As String
        ' Throws any error of the request started by the matching Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Convenience overload that passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_save_consumption_tool_historyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal tool_id As String, ByVal tool_description As String, ByVal card_no As Integer, ByVal date_time As Date, ByVal activity As String, ByVal original_position As String, ByVal used_position As String, ByVal prod_qty As Double, ByVal shift As Integer)
        Me.fensavo_save_consumption_tool_historyAsync(company_id, company_key, machine_id, tool_id, tool_description, card_no, date_time, activity, original_position, used_position, prod_qty, shift, Nothing)
    End Sub

    Public Overloads Sub fensavo_save_consumption_tool_historyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal tool_id As String, ByVal tool_description As String, ByVal card_no As Integer, ByVal date_time As Date, ByVal activity As String, ByVal original_position As String, ByVal used_position As String, ByVal prod_qty As Double, ByVal shift As Integer, ByVal userState As Object)
        ' The delegate is created once and reused for all later calls of this operation.
        If (Me.fensavo_save_consumption_tool_historyOperationCompleted Is Nothing) Then
            Me.fensavo_save_consumption_tool_historyOperationCompleted = AddressOf Me.Onfensavo_save_consumption_tool_historyOperationCompleted
        End If
        ' The userState given here comes back unchanged in the completed event, which lets a
        ' handler match replies to overlapping requests.
        Me.InvokeAsync("fensavo_save_consumption_tool_history", New Object() {company_id, company_key, machine_id, tool_id, tool_description, card_no, date_time, activity, original_position, used_position, prod_qty, shift}, Me.fensavo_save_consumption_tool_historyOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_save_consumption_tool_historyOperationCompleted(ByVal arg As Object)
        ' Nothing is raised when no handler is attached at completion time.
        If (Not (Me.fensavo_save_consumption_tool_historyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised on the context captured when the call was started, so handlers need not
            ' marshal to the UI thread themselves.
            RaiseEvent fensavo_save_consumption_tool_historyCompleted(Me, New fensavo_save_consumption_tool_historyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Second tool history binding. It sends its own SOAPAction, so the service can route it
    ''' separately from the first variant.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_save_consumption_tool_history_2", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_save_consumption_tool_history_2(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal tool_id As String, ByVal tool_description As String, ByVal card_no As Integer, ByVal date_time As Date, ByVal activity As String, ByVal original_position As String, ByVal used_position As String, ByVal prod_qty As Double, ByVal shift As Integer) As String
        ' Same parameters, types and order as fensavo_save_consumption_tool_history. Only the web
        ' method name differs, and with it the SOAPAction header.
        Dim results() As Object = Me.Invoke("fensavo_save_consumption_tool_history_2", New Object() {company_id, company_key, machine_id, tool_id, tool_description, card_no, date_time, activity, original_position, used_position, prod_qty, shift})
        ' Returns the service's string reply unparsed.
        Return CType(results(0),String)
    End Function

    Public Function Beginfensavo_save_consumption_tool_history_2(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal tool_id As String, ByVal tool_description As String, ByVal card_no As Integer, ByVal date_time As Date, ByVal activity As String, ByVal original_position As String, ByVal used_position As String, ByVal prod_qty As Double, ByVal shift As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array must match the blocking call's order, since the same parameter metadata is
        ' used to serialize it.
        Return Me.BeginInvoke("fensavo_save_consumption_tool_history_2", New Object() {company_id, company_key, machine_id, tool_id, tool_description, card_no, date_time, activity, original_position, used_position, prod_qty, shift}, callback, asyncState)
    End Function

    Public Function Endfensavo_save_consumption_tool_history_2(ByVal asyncResult As System.IAsyncResult) As String
        ' Rethrows any failure of the matching Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function

    Public Overloads Sub fensavo_save_consumption_tool_history_2Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal tool_id As String, ByVal tool_description As String, ByVal card_no As Integer, ByVal date_time As Date, ByVal activity As String, ByVal original_position As String, ByVal used_position As String, ByVal prod_qty As Double, ByVal shift As Integer)
        ' Forwards with Nothing as userState.
        Me.fensavo_save_consumption_tool_history_2Async(company_id, company_key, machine_id, tool_id, tool_description, card_no, date_time, activity, original_position, used_position, prod_qty, shift, Nothing)
    End Sub

    Public Overloads Sub fensavo_save_consumption_tool_history_2Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal tool_id As String, ByVal tool_description As String, ByVal card_no As Integer, ByVal date_time As Date, ByVal activity As String, ByVal original_position As String, ByVal used_position As String, ByVal prod_qty As Double, ByVal shift As Integer, ByVal userState As Object)
        ' Lazily wires this variant's own completion delegate, which is kept apart from the first
        ' variant's delegate.
        If (Me.fensavo_save_consumption_tool_history_2OperationCompleted Is Nothing) Then
            Me.fensavo_save_consumption_tool_history_2OperationCompleted = AddressOf Me.Onfensavo_save_consumption_tool_history_2OperationCompleted
        End If
        ' Returns at once. The result arrives through this variant's own completed event, never
        ' through the first variant's event.
        Me.InvokeAsync("fensavo_save_consumption_tool_history_2", New Object() {company_id, company_key, machine_id, tool_id, tool_description, card_no, date_time, activity, original_position, used_position, prod_qty, shift}, Me.fensavo_save_consumption_tool_history_2OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_save_consumption_tool_history_2OperationCompleted(ByVal arg As Object)
        ' Each variant checks only its own event, so a handler attached to one tool history event
        ' never sees replies from another variant.
        If (Not (Me.fensavo_save_consumption_tool_history_2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards results, error, cancelled flag and user state in the fixed constructor
            ' order.
            RaiseEvent fensavo_save_consumption_tool_history_2Completed(Me, New fensavo_save_consumption_tool_history_2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Third tool history binding. It differs from the other two variants in that card_no is a
    ''' String, so non-numeric card numbers can be sent. The argument order is unchanged.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_save_consumption_tool_history_2_5", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_save_consumption_tool_history_2_5(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal tool_id As String, ByVal tool_description As String, ByVal card_no As String, ByVal date_time As Date, ByVal activity As String, ByVal original_position As String, ByVal used_position As String, ByVal prod_qty As Double, ByVal shift As Integer) As String
        ' card_no is sent as text here, not as xs:int. A caller moving from the earlier variants
        ' must pass the card number as a string.
        Dim results() As Object = Me.Invoke("fensavo_save_consumption_tool_history_2_5", New Object() {company_id, company_key, machine_id, tool_id, tool_description, card_no, date_time, activity, original_position, used_position, prod_qty, shift})
        ' Returns the service's string reply unparsed.
        Return CType(results(0),String)
    End Function

    Public Function Beginfensavo_save_consumption_tool_history_2_5(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal tool_id As String, ByVal tool_description As String, ByVal card_no As String, ByVal date_time As Date, ByVal activity As String, ByVal original_position As String, ByVal used_position As String, ByVal prod_qty As Double, ByVal shift As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same twelve values and order as the blocking call, with card_no as a String.
        Return Me.BeginInvoke("fensavo_save_consumption_tool_history_2_5", New Object() {company_id, company_key, machine_id, tool_id, tool_description, card_no, date_time, activity, original_position, used_position, prod_qty, shift}, callback, asyncState)
    End Function

    Public Function Endfensavo_save_consumption_tool_history_2_5(ByVal asyncResult As System.IAsyncResult) As String
        ' Blocks until done and throws any error of the request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function

    Public Overloads Sub fensavo_save_consumption_tool_history_2_5Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal tool_id As String, ByVal tool_description As String, ByVal card_no As String, ByVal date_time As Date, ByVal activity As String, ByVal original_position As String, ByVal used_position As String, ByVal prod_qty As Double, ByVal shift As Integer)
        ' Forwards with Nothing as userState.
        Me.fensavo_save_consumption_tool_history_2_5Async(company_id, company_key, machine_id, tool_id, tool_description, card_no, date_time, activity, original_position, used_position, prod_qty, shift, Nothing)
    End Sub

    Public Overloads Sub fensavo_save_consumption_tool_history_2_5Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal tool_id As String, ByVal tool_description As String, ByVal card_no As String, ByVal date_time As Date, ByVal activity As String, ByVal original_position As String, ByVal used_position As String, ByVal prod_qty As Double, ByVal shift As Integer, ByVal userState As Object)
        ' The delegate is built once and then reused for this variant.
        If (Me.fensavo_save_consumption_tool_history_2_5OperationCompleted Is Nothing) Then
            Me.fensavo_save_consumption_tool_history_2_5OperationCompleted = AddressOf Me.Onfensavo_save_consumption_tool_history_2_5OperationCompleted
        End If
        ' Non-blocking. Completion is reported through this variant's own event.
        Me.InvokeAsync("fensavo_save_consumption_tool_history_2_5", New Object() {company_id, company_key, machine_id, tool_id, tool_description, card_no, date_time, activity, original_position, used_position, prod_qty, shift}, Me.fensavo_save_consumption_tool_history_2_5OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_save_consumption_tool_history_2_5OperationCompleted(ByVal arg As Object)
        ' The completed event is raised only when a handler is attached at completion time.
        If (Not (Me.fensavo_save_consumption_tool_history_2_5CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the four completion values in the fixed constructor order.
            RaiseEvent fensavo_save_consumption_tool_history_2_5Completed(Me, New fensavo_save_consumption_tool_history_2_5CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' First report binding. It returns a DataSet instead of a string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_report_machine_eff_per_24_15_2_15", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_machine_eff_per_24_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String) As System.Data.DataSet
        ' Fourteen values: the two credential strings, five from/to pairs for department,
        ' category, zone, machine and shift, then the start and stop dates. All of them are
        ' strings sent unchanged, so any date format must already be the one the service expects.
        Dim results() As Object = Me.Invoke("fensavo_report_machine_eff_per_24_15_2_15", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date})
        ' The reply is deserialized into a DataSet, schema included. The tables and columns it
        ' holds are defined by the service, not by this call.
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Beginfensavo_report_machine_eff_per_24_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form with the same fourteen values in the same order.
        Return Me.BeginInvoke("fensavo_report_machine_eff_per_24_15_2_15", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date}, callback, asyncState)
    End Function

    Public Function Endfensavo_report_machine_eff_per_24_15_2_15(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until the report arrives and throws any error of the request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_report_machine_eff_per_24_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String)
        ' Forwards with Nothing as userState.
        Me.fensavo_report_machine_eff_per_24_15_2_15Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, Nothing)
    End Sub

    Public Overloads Sub fensavo_report_machine_eff_per_24_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal userState As Object)
        ' The completion delegate is created once per client instance and reused.
        If (Me.fensavo_report_machine_eff_per_24_15_2_15OperationCompleted Is Nothing) Then
            Me.fensavo_report_machine_eff_per_24_15_2_15OperationCompleted = AddressOf Me.Onfensavo_report_machine_eff_per_24_15_2_15OperationCompleted
        End If
        ' A large report is fetched without blocking the caller. The DataSet is delivered through
        ' the completed event.
        Me.InvokeAsync("fensavo_report_machine_eff_per_24_15_2_15", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date}, Me.fensavo_report_machine_eff_per_24_15_2_15OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_report_machine_eff_per_24_15_2_15OperationCompleted(ByVal arg As Object)
        ' The completed event is raised only when a handler is attached.
        If (Not (Me.fensavo_report_machine_eff_per_24_15_2_15CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A handler reads the DataSet from these args after checking the error and cancelled
            ' values.
            RaiseEvent fensavo_report_machine_eff_per_24_15_2_15Completed(Me, New fensavo_report_machine_eff_per_24_15_2_15CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Interval report binding. It takes one more parameter than the report above.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_report_machine_eff_per_interval", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_machine_eff_per_interval(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal intGrouping_criteria As Integer) As System.Data.DataSet
        ' The fourteen range and date strings are followed by intGrouping_criteria, an Integer
        ' sent as xs:int. It is passed through with no range check here, so its allowed values are
        ' set by the service.
        Dim results() As Object = Me.Invoke("fensavo_report_machine_eff_per_interval", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, intGrouping_criteria})
        ' Returns the report DataSet built by the service.
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Beginfensavo_report_machine_eff_per_interval(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal intGrouping_criteria As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array must end with intGrouping_criteria, matching the parameter order of the
        ' blocking call.
        Return Me.BeginInvoke("fensavo_report_machine_eff_per_interval", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, intGrouping_criteria}, callback, asyncState)
    End Function

    Public Function Endfensavo_report_machine_eff_per_interval(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Throws any failure of the matching Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_report_machine_eff_per_intervalAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal intGrouping_criteria As Integer)
        ' Forwards with Nothing as userState.
        Me.fensavo_report_machine_eff_per_intervalAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, intGrouping_criteria, Nothing)
    End Sub

    Public Overloads Sub fensavo_report_machine_eff_per_intervalAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal intGrouping_criteria As Integer, ByVal userState As Object)
        ' Lazily creates this report's completion delegate.
        If (Me.fensavo_report_machine_eff_per_intervalOperationCompleted Is Nothing) Then
            Me.fensavo_report_machine_eff_per_intervalOperationCompleted = AddressOf Me.Onfensavo_report_machine_eff_per_intervalOperationCompleted
        End If
        ' Fifteen values, sent without blocking.
        Me.InvokeAsync("fensavo_report_machine_eff_per_interval", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, intGrouping_criteria}, Me.fensavo_report_machine_eff_per_intervalOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_report_machine_eff_per_intervalOperationCompleted(ByVal arg As Object)
        ' The completed event is raised only when a handler is attached.
        If (Not (Me.fensavo_report_machine_eff_per_intervalCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The four completion values are forwarded in the fixed order.
            RaiseEvent fensavo_report_machine_eff_per_intervalCompleted(Me, New fensavo_report_machine_eff_per_intervalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Report binding whose start and stop dates are typed as Date rather than String.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_report_machine_eff_per_24_2_6_I", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_machine_eff_per_24_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
        ' start_date and stop_date are sent as xs:dateTime values, so their text format is fixed
        ' by serialization rather than by the caller, unlike the string-dated reports.
        Dim results() As Object = Me.Invoke("fensavo_report_machine_eff_per_24_2_6_I", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date})
        ' Returns the report DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Beginfensavo_report_machine_eff_per_24_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form. The two Date values go in the last two positions of the array.
        Return Me.BeginInvoke("fensavo_report_machine_eff_per_24_2_6_I", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date}, callback, asyncState)
    End Function

    Public Function Endfensavo_report_machine_eff_per_24_2_6_I(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until done and rethrows any error.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_report_machine_eff_per_24_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date)
        ' Forwards with Nothing as userState.
        Me.fensavo_report_machine_eff_per_24_2_6_IAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, Nothing)
    End Sub

    Public Overloads Sub fensavo_report_machine_eff_per_24_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
        ' Builds the completion delegate on first use.
        If (Me.fensavo_report_machine_eff_per_24_2_6_IOperationCompleted Is Nothing) Then
            Me.fensavo_report_machine_eff_per_24_2_6_IOperationCompleted = AddressOf Me.Onfensavo_report_machine_eff_per_24_2_6_IOperationCompleted
        End If
        ' Non-blocking. The DataSet arrives through this report's completed event.
        Me.InvokeAsync("fensavo_report_machine_eff_per_24_2_6_I", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date}, Me.fensavo_report_machine_eff_per_24_2_6_IOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_report_machine_eff_per_24_2_6_IOperationCompleted(ByVal arg As Object)
        ' The completed event is raised only when a handler is attached.
        If (Not (Me.fensavo_report_machine_eff_per_24_2_6_ICompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards results, error, cancelled flag and user state.
            RaiseEvent fensavo_report_machine_eff_per_24_2_6_ICompleted(Me, New fensavo_report_machine_eff_per_24_2_6_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Time-axis report binding, limited to a single machine and a date range.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_report_time_axis_analysis", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_time_axis_analysis(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String) As System.Data.DataSet
        ' Five values: the credentials, one machine_id and the start and stop dates as strings,
        ' all sent unchanged.
        Dim results() As Object = Me.Invoke("fensavo_report_time_axis_analysis", New Object() {company_id, company_key, machine_id, start_date, stop_date})
        ' Returns the DataSet the service builds for this machine and range.
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Beginfensavo_report_time_axis_analysis(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same five-value request without blocking. The reply is collected with the
        ' matching End call.
        Return Me.BeginInvoke("fensavo_report_time_axis_analysis", New Object() {company_id, company_key, machine_id, start_date, stop_date}, callback, asyncState)
    End Function

    Public Function Endfensavo_report_time_axis_analysis(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke waits for the reply if needed and throws any error of the request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Casts the first result to a DataSet for the caller.
        Return CType(results(0),System.Data.DataSet)
    End Function

End Class
