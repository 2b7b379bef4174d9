' Calls remote SOAP operations that each return a DataSet or, in one case, a string, using
' document/literal wrapped messages sent through the SoapHttpClientProtocol base class. Most
' operations come in up to three forms: a blocking method that calls Invoke, a Begin/End pair
' built on BeginInvoke and EndInvoke, and an event-based Async pair. The Async pair calls
' InvokeAsync with a lazily cached completion delegate, and the handler behind that delegate
' raises a Completed event. Every path names its operation by a string, which the base class
' resolves to the blocking method carrying the SOAP attribute. Arguments travel as an untyped
' object array whose order must match that method's parameters. Each request shown starts with the
' company_id and company_key pair.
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
    ''' Starts the current-week shift request without blocking. The callback fires when the reply
    ''' arrives, and asyncState rides along on the returned IAsyncResult. The caller must later hand
    ''' that IAsyncResult to the matching End method to get the DataSet or see any failure.
    ''' </summary>
    Public Function Beginfensavo_get_gph_current_week_shift(ByVal company_id As String, ByVal company_key As String, ByVal start_period As Date, ByVal department As String, ByVal shift As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The base class looks up the SOAP action and parameter names from the blocking proxy
        ' method whose name equals this string. Renaming that method without changing the string
        ' makes the call fail at run time rather than at compile time.
        Return Me.BeginInvoke("fensavo_get_gph_current_week_shift", New Object() {company_id, company_key, start_period, department, shift}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Blocks until the reply is in if it has not arrived yet. A SOAP fault or transport error from
    ''' the request is thrown here, not from the Begin method.
    ''' </summary>
    Public Function Endfensavo_get_gph_current_week_shift(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Index zero holds the return value because the operation has no out or ByRef parameters.
        ' If the reply carries no DataSet, CType of Nothing yields Nothing, so callers get a null
        ' result rather than an exception.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Passes Nothing as the user state, so completion handlers cannot tell concurrent calls of
    ''' this operation apart by state. Use the overload with userState when several may be pending.
    ''' </summary>
    Public Overloads Sub fensavo_get_gph_current_week_shiftAsync(ByVal company_id As String, ByVal company_key As String, ByVal start_period As Date, ByVal department As String, ByVal shift As Integer)
        Me.fensavo_get_gph_current_week_shiftAsync(company_id, company_key, start_period, department, shift, Nothing)
    End Sub

    ''' <summary>
    ''' Returns at once. The DataSet is delivered later through the Completed event, not through a
    ''' return value or a callback argument.
    ''' </summary>
    Public Overloads Sub fensavo_get_gph_current_week_shiftAsync(ByVal company_id As String, ByVal company_key As String, ByVal start_period As Date, ByVal department As String, ByVal shift As Integer, ByVal userState As Object)
        ' The completion delegate is created on first use and kept in a field, so later calls on
        ' this proxy reuse one delegate instead of allocating a new one each time.
        If (Me.fensavo_get_gph_current_week_shiftOperationCompleted Is Nothing) Then
            Me.fensavo_get_gph_current_week_shiftOperationCompleted = AddressOf Me.Onfensavo_get_gph_current_week_shiftOperationCompleted
        End If
        ' userState comes back unchanged in the completion arguments. It is also the key that
        ' CancelAsync uses to cancel this particular pending call.
        Me.InvokeAsync("fensavo_get_gph_current_week_shift", New Object() {company_id, company_key, start_period, department, shift}, Me.fensavo_get_gph_current_week_shiftOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Invoked when InvokeAsync finishes, through the synchronization context captured when the
    ''' call began. In a UI application, handlers therefore run on the thread that started the call.
    ''' </summary>
    Private Sub Onfensavo_get_gph_current_week_shiftOperationCompleted(ByVal arg As Object)
        ' Reads the event's hidden backing delegate. With no subscriber, the reply is dropped
        ' without casting the argument or building event arguments.
        If (Not (Me.fensavo_get_gph_current_week_shiftCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Repackages the results array, error, cancellation flag and user state into the
            ' operation's own arguments type. A failure or cancellation is reported here instead
            ' of thrown, so handlers must check Error and Cancelled before using the result.
            RaiseEvent fensavo_get_gph_current_week_shiftCompleted(Me, New fensavo_get_gph_current_week_shiftCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Wrapped literal style sends the five arguments as child elements of a single wrapper element
    ''' named after the operation, in the service namespace. The reply is unwrapped the same way,
    ''' which is why the return value lands at index zero.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_gph_current_week_summary", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_gph_current_week_summary(ByVal company_id As String, ByVal company_key As String, ByVal start_period As Date, ByVal department As String, ByVal gph_shift_code As Integer) As System.Data.DataSet
        ' Blocking round trip that holds the calling thread for the whole request, and any SOAP
        ' fault surfaces as an exception here. start_period is a Date, so the XML serializer
        ' writes it in its own dateTime form rather than in a format chosen by the caller.
        Dim results() As Object = Me.Invoke("fensavo_get_gph_current_week_summary", New Object() {company_id, company_key, start_period, department, gph_shift_code})
        ' Same single-element unwrapping as the shift operation. A reply with no DataSet gives
        ' Nothing, not an error.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Same contract as Beginfensavo_get_gph_current_week_shift. The fifth value is sent as
    ''' gph_shift_code, not shift.
    ''' </summary>
    Public Function Beginfensavo_get_gph_current_week_summary(ByVal company_id As String, ByVal company_key As String, ByVal start_period As Date, ByVal department As String, ByVal gph_shift_code As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array order must mirror the blocking summary method's parameters. Because the array
        ' is untyped, swapping department and the shift code would compile and then send wrong
        ' values.
        Return Me.BeginInvoke("fensavo_get_gph_current_week_summary", New Object() {company_id, company_key, start_period, department, gph_shift_code}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Ends a summary call begun by the method above and returns its DataSet. It waits if the reply
    ''' is still outstanding, and rethrows any fault the request produced.
    ''' </summary>
    Public Function Endfensavo_get_gph_current_week_summary(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The cast assumes the reply deserialized to a DataSet. The server defines the table
        ' layout, so callers should look tables up by name or index as the service returns them.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' No-state overload for the summary call. Handlers then see Nothing as UserState for every
    ''' call started this way.
    ''' </summary>
    Public Overloads Sub fensavo_get_gph_current_week_summaryAsync(ByVal company_id As String, ByVal company_key As String, ByVal start_period As Date, ByVal department As String, ByVal gph_shift_code As Integer)
        Me.fensavo_get_gph_current_week_summaryAsync(company_id, company_key, start_period, department, gph_shift_code, Nothing)
    End Sub

    ''' <summary>
    ''' The shift code is an Integer, so it cannot be left out. Passing Nothing in Visual Basic
    ''' converts to 0, and 0 is what gets sent.
    ''' </summary>
    Public Overloads Sub fensavo_get_gph_current_week_summaryAsync(ByVal company_id As String, ByVal company_key As String, ByVal start_period As Date, ByVal department As String, ByVal gph_shift_code As Integer, ByVal userState As Object)
        ' Caches the summary completion delegate separately from the shift one, so each
        ' operation's replies reach only its own handler and event.
        If (Me.fensavo_get_gph_current_week_summaryOperationCompleted Is Nothing) Then
            Me.fensavo_get_gph_current_week_summaryOperationCompleted = AddressOf Me.Onfensavo_get_gph_current_week_summaryOperationCompleted
        End If
        ' The summary call is queued on the base class's async machinery and this method returns
        ' immediately. The outcome arrives later at the handler cached above.
        Me.InvokeAsync("fensavo_get_gph_current_week_summary", New Object() {company_id, company_key, start_period, department, gph_shift_code}, Me.fensavo_get_gph_current_week_summaryOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion path for the summary call. It runs once per InvokeAsync, whether the call
    ''' succeeded, failed or was cancelled.
    ''' </summary>
    Private Sub Onfensavo_get_gph_current_week_summaryOperationCompleted(ByVal arg As Object)
        ' Skips all work when nothing listens for the summary Completed event.
        If (Not (Me.fensavo_get_gph_current_week_summaryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The cast is safe on this path because InvokeAsync always passes
            ' InvokeCompletedEventArgs to its completion delegate.
            RaiseEvent fensavo_get_gph_current_week_summaryCompleted(Me, New fensavo_get_gph_current_week_summaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Same binding and namespace as the other operations, but with its own SOAP action. Unlike the
    ''' shift and summary calls, this operation takes start_period as a String.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_gph_current_week_shift_target", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_gph_current_week_shift_target(ByVal company_id As String, ByVal company_key As String, ByVal start_period As String, ByVal department As String, ByVal shift As Integer) As System.Data.DataSet
        ' start_period is a String here, so it is sent exactly as the caller formatted it. The
        ' client does not parse or check it, and any agreement on its format lies with the server.
        Dim results() As Object = Me.Invoke("fensavo_get_gph_current_week_shift_target", New Object() {company_id, company_key, start_period, department, shift})
        ' Returns the first and only element of the reply as a DataSet. A missing value gives
        ' Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form of the target request, packing the same five values as the blocking method. The
    ''' period is passed as a string here as well.
    ''' </summary>
    Public Function Beginfensavo_get_gph_current_week_shift_target(ByVal company_id As String, ByVal company_key As String, ByVal start_period As String, ByVal department As String, ByVal shift As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_gph_current_week_shift_target", New Object() {company_id, company_key, start_period, department, shift}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Completes the target request. A fault from the server or the network is raised when this is
    ''' called, not when the Begin method is called.
    ''' </summary>
    Public Function Endfensavo_get_gph_current_week_shift_target(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same index-zero unwrapping as every other End method in this class.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards to the full overload with Nothing as the state.
    ''' </summary>
    Public Overloads Sub fensavo_get_gph_current_week_shift_targetAsync(ByVal company_id As String, ByVal company_key As String, ByVal start_period As String, ByVal department As String, ByVal shift As Integer)
        Me.fensavo_get_gph_current_week_shift_targetAsync(company_id, company_key, start_period, department, shift, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based target request. The string period and integer shift are sent in the same order
    ''' as the synchronous call.
    ''' </summary>
    Public Overloads Sub fensavo_get_gph_current_week_shift_targetAsync(ByVal company_id As String, ByVal company_key As String, ByVal start_period As String, ByVal department As String, ByVal shift As Integer, ByVal userState As Object)
        ' Lazy cache of the target completion delegate, kept apart from the other operations'
        ' delegates.
        If (Me.fensavo_get_gph_current_week_shift_targetOperationCompleted Is Nothing) Then
            Me.fensavo_get_gph_current_week_shift_targetOperationCompleted = AddressOf Me.Onfensavo_get_gph_current_week_shift_targetOperationCompleted
        End If
        ' Returns immediately. The reply, or its error, reaches the target Completed event through
        ' the handler below.
        Me.InvokeAsync("fensavo_get_gph_current_week_shift_target", New Object() {company_id, company_key, start_period, department, shift}, Me.fensavo_get_gph_current_week_shift_targetOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for the target request, run on the context that started the call.
    ''' </summary>
    Private Sub Onfensavo_get_gph_current_week_shift_targetOperationCompleted(ByVal arg As Object)
        ' No event arguments are allocated when the target Completed event has no handler.
        If (Not (Me.fensavo_get_gph_current_week_shift_targetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The arguments object carries the raw results array. Error and Cancelled must be
            ' checked before reading the DataSet from it.
            RaiseEvent fensavo_get_gph_current_week_shift_targetCompleted(Me, New fensavo_get_gph_current_week_shift_targetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' This operation needs only the company pair and a department; no date or shift value is sent.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_current_shift_gpd", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_current_shift_gpd(ByVal company_id As String, ByVal company_key As String, ByVal department As String) As String
        ' Three-value request. The reply is a scalar string rather than a DataSet, unlike every
        ' other operation in this class.
        Dim results() As Object = Me.Invoke("fensavo_get_current_shift_gpd", New Object() {company_id, company_key, department})
        ' Casts the single returned value to String. An absent or empty reply element gives
        ' Nothing or an empty string, so callers should test for both.
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Begin form of the three-value string request. Its callback and state work as in the DataSet
    ''' operations.
    ''' </summary>
    Public Function Beginfensavo_get_current_shift_gpd(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_current_shift_gpd", New Object() {company_id, company_key, department}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Blocks until the string reply is available and rethrows any fault from the request.
    ''' </summary>
    Public Function Endfensavo_get_current_shift_gpd(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' No-state overload for the string request.
    ''' </summary>
    Public Overloads Sub fensavo_get_current_shift_gpdAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String)
        Me.fensavo_get_current_shift_gpdAsync(company_id, company_key, department, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based string request. The result reaches handlers through the completion arguments
    ''' rather than as a return value.
    ''' </summary>
    Public Overloads Sub fensavo_get_current_shift_gpdAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal userState As Object)
        ' Creates the completion delegate for this operation on first use and reuses it
        ' afterwards.
        If (Me.fensavo_get_current_shift_gpdOperationCompleted Is Nothing) Then
            Me.fensavo_get_current_shift_gpdOperationCompleted = AddressOf Me.Onfensavo_get_current_shift_gpdOperationCompleted
        End If
        ' Sends the three-value array and returns at once.
        Me.InvokeAsync("fensavo_get_current_shift_gpd", New Object() {company_id, company_key, department}, Me.fensavo_get_current_shift_gpdOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs after the string request ends in success, fault or cancellation.
    ''' </summary>
    Private Sub Onfensavo_get_current_shift_gpdOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_current_shift_gpdCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the string result inside the results array; Error must be checked first.
            RaiseEvent fensavo_get_current_shift_gpdCompleted(Me, New fensavo_get_current_shift_gpdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Request carrying only the company pair; the service decides what the returned DataSet holds.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_log_book_category", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_log_book_category(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Two-element request array, so the wrapper element has just two children.
        Dim results() As Object = Me.Invoke("fensavo_get_log_book_category", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form of the two-value category request.
    ''' </summary>
    Public Function Beginfensavo_get_log_book_category(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_log_book_category", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Ends the category request and returns its DataSet, or throws the request's fault.
    ''' </summary>
    Public Function Endfensavo_get_log_book_category(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Sends Nothing as the state for the category request.
    ''' </summary>
    Public Overloads Sub fensavo_get_log_book_categoryAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_log_book_categoryAsync(company_id, company_key, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based category request with caller-supplied state.
    ''' </summary>
    Public Overloads Sub fensavo_get_log_book_categoryAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Caches the category completion delegate once per proxy instance.
        If (Me.fensavo_get_log_book_categoryOperationCompleted Is Nothing) Then
            Me.fensavo_get_log_book_categoryOperationCompleted = AddressOf Me.Onfensavo_get_log_book_categoryOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_log_book_category", New Object() {company_id, company_key}, Me.fensavo_get_log_book_categoryOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion path for the category request.
    ''' </summary>
    Private Sub Onfensavo_get_log_book_categoryOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_log_book_categoryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the completion data in the category arguments type before raising its event.
            RaiseEvent fensavo_get_log_book_categoryCompleted(Me, New fensavo_get_log_book_categoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Same two inputs as the category request but a different SOAP action, so the server treats it
    ''' as a separate operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_log_book_location", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_log_book_location(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Blocking two-value request for the location DataSet.
        Dim results() As Object = Me.Invoke("fensavo_get_log_book_location", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_log_book_location(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the location request.
        Return Me.BeginInvoke("fensavo_get_log_book_location", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_log_book_location(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for and returns the location reply, rethrowing any fault.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_log_book_locationAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_log_book_locationAsync(company_id, company_key, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based location request.
    ''' </summary>
    Public Overloads Sub fensavo_get_log_book_locationAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Lazy cache of the location completion delegate.
        If (Me.fensavo_get_log_book_locationOperationCompleted Is Nothing) Then
            Me.fensavo_get_log_book_locationOperationCompleted = AddressOf Me.Onfensavo_get_log_book_locationOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_log_book_location", New Object() {company_id, company_key}, Me.fensavo_get_log_book_locationOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises the location Completed event only when a handler is attached.
    ''' </summary>
    Private Sub Onfensavo_get_log_book_locationOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_log_book_locationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_log_book_locationCompleted(Me, New fensavo_get_log_book_locationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes an integer log_order_no as well as the company pair. The material operation below
    ''' takes the same three inputs under its own SOAP action.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_log_book_time", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_log_book_time(ByVal company_id As String, ByVal company_key As String, ByVal log_order_no As Integer) As System.Data.DataSet
        ' log_order_no is an Integer, so it is always sent. For example, passing Nothing from
        ' Visual Basic becomes 0 and goes out as the element value 0.
        Dim results() As Object = Me.Invoke("fensavo_get_log_book_time", New Object() {company_id, company_key, log_order_no})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_log_book_time(ByVal company_id As String, ByVal company_key As String, ByVal log_order_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the three-value time request, in the same order as the blocking call.
        Return Me.BeginInvoke("fensavo_get_log_book_time", New Object() {company_id, company_key, log_order_no}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_log_book_time(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Completes the time request and returns its DataSet.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_log_book_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal log_order_no As Integer)
        Me.fensavo_get_log_book_timeAsync(company_id, company_key, log_order_no, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based time request. userState lets handlers match replies to the order numbers they
    ''' asked for.
    ''' </summary>
    Public Overloads Sub fensavo_get_log_book_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal log_order_no As Integer, ByVal userState As Object)
        ' Creates the time completion delegate on first use.
        If (Me.fensavo_get_log_book_timeOperationCompleted Is Nothing) Then
            Me.fensavo_get_log_book_timeOperationCompleted = AddressOf Me.Onfensavo_get_log_book_timeOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_log_book_time", New Object() {company_id, company_key, log_order_no}, Me.fensavo_get_log_book_timeOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for the time request.
    ''' </summary>
    Private Sub Onfensavo_get_log_book_timeOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_log_book_timeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_log_book_timeCompleted(Me, New fensavo_get_log_book_timeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_log_book_material", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_log_book_material(ByVal company_id As String, ByVal company_key As String, ByVal log_order_no As Integer) As System.Data.DataSet
        ' Same argument layout as the time request; only the operation name and SOAP action
        ' differ.
        Dim results() As Object = Me.Invoke("fensavo_get_log_book_material", New Object() {company_id, company_key, log_order_no})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_log_book_material(ByVal company_id As String, ByVal company_key As String, ByVal log_order_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the material request.
        Return Me.BeginInvoke("fensavo_get_log_book_material", New Object() {company_id, company_key, log_order_no}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_log_book_material(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Completes the material request, raising any fault from the call here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_log_book_materialAsync(ByVal company_id As String, ByVal company_key As String, ByVal log_order_no As Integer)
        Me.fensavo_get_log_book_materialAsync(company_id, company_key, log_order_no, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based material request with caller state.
    ''' </summary>
    Public Overloads Sub fensavo_get_log_book_materialAsync(ByVal company_id As String, ByVal company_key As String, ByVal log_order_no As Integer, ByVal userState As Object)
        ' Caches the material completion delegate.
        If (Me.fensavo_get_log_book_materialOperationCompleted Is Nothing) Then
            Me.fensavo_get_log_book_materialOperationCompleted = AddressOf Me.Onfensavo_get_log_book_materialOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_log_book_material", New Object() {company_id, company_key, log_order_no}, Me.fensavo_get_log_book_materialOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion path for the material request, skipped when no one listens.
    ''' </summary>
    Private Sub Onfensavo_get_log_book_materialOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_log_book_materialCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_log_book_materialCompleted(Me, New fensavo_get_log_book_materialCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_log_book_status", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_log_book_status(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Two-value status request that returns a DataSet.
        Dim results() As Object = Me.Invoke("fensavo_get_log_book_status", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_log_book_status(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the status request.
        Return Me.BeginInvoke("fensavo_get_log_book_status", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_log_book_status(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for and returns the status reply.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_log_book_statusAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_log_book_statusAsync(company_id, company_key, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based status request.
    ''' </summary>
    Public Overloads Sub fensavo_get_log_book_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Lazy cache of the status completion delegate.
        If (Me.fensavo_get_log_book_statusOperationCompleted Is Nothing) Then
            Me.fensavo_get_log_book_statusOperationCompleted = AddressOf Me.Onfensavo_get_log_book_statusOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_log_book_status", New Object() {company_id, company_key}, Me.fensavo_get_log_book_statusOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises the status Completed event with the packaged results.
    ''' </summary>
    Private Sub Onfensavo_get_log_book_statusOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_log_book_statusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_log_book_statusCompleted(Me, New fensavo_get_log_book_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes the same inputs as fensavo_get_log_book_location but is a distinct operation with its
    ''' own SOAP action.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_log_book_location_detail", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_log_book_location_detail(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Sends the same two values as the location request, but under the detail operation's name
        ' and action.
        Dim results() As Object = Me.Invoke("fensavo_get_log_book_location_detail", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_log_book_location_detail(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the location detail request.
        Return Me.BeginInvoke("fensavo_get_log_book_location_detail", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_log_book_location_detail(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Completes the location detail request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_log_book_location_detailAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_log_book_location_detailAsync(company_id, company_key, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based location detail request.
    ''' </summary>
    Public Overloads Sub fensavo_get_log_book_location_detailAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Caches the detail completion delegate separately from the plain location one.
        If (Me.fensavo_get_log_book_location_detailOperationCompleted Is Nothing) Then
            Me.fensavo_get_log_book_location_detailOperationCompleted = AddressOf Me.Onfensavo_get_log_book_location_detailOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_log_book_location_detail", New Object() {company_id, company_key}, Me.fensavo_get_log_book_location_detailOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for the location detail request.
    ''' </summary>
    Private Sub Onfensavo_get_log_book_location_detailOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_log_book_location_detailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_log_book_location_detailCompleted(Me, New fensavo_get_log_book_location_detailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_order_types_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_order_types_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Two-value request for the order type list.
        Dim results() As Object = Me.Invoke("fensavo_get_order_types_list", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_order_types_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the order type list request.
        Return Me.BeginInvoke("fensavo_get_order_types_list", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_order_types_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Returns the order type DataSet or throws the request's fault.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_order_types_listAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_order_types_listAsync(company_id, company_key, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based order type list request.
    ''' </summary>
    Public Overloads Sub fensavo_get_order_types_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Lazy cache of the order type completion delegate.
        If (Me.fensavo_get_order_types_listOperationCompleted Is Nothing) Then
            Me.fensavo_get_order_types_listOperationCompleted = AddressOf Me.Onfensavo_get_order_types_listOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_order_types_list", New Object() {company_id, company_key}, Me.fensavo_get_order_types_listOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises the order type Completed event when subscribed.
    ''' </summary>
    Private Sub Onfensavo_get_order_types_listOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_order_types_listCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_order_types_listCompleted(Me, New fensavo_get_order_types_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_color_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_color_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Two-value request for the color list, returning a DataSet.
        Dim results() As Object = Me.Invoke("fensavo_get_color_list", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_color_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the color list request.
        Return Me.BeginInvoke("fensavo_get_color_list", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_color_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Completes the color list request and unwraps index zero.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' No-state overload for the color list request.
    ''' </summary>
    Public Overloads Sub fensavo_get_color_listAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_color_listAsync(company_id, company_key, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based color list request with caller state.
    ''' </summary>
    Public Overloads Sub fensavo_get_color_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Creates the color list completion delegate on first use.
        If (Me.fensavo_get_color_listOperationCompleted Is Nothing) Then
            Me.fensavo_get_color_listOperationCompleted = AddressOf Me.Onfensavo_get_color_listOperationCompleted
        End If
        ' Queues the color list request and returns immediately; the cached delegate receives the
        ' outcome.
        Me.InvokeAsync("fensavo_get_color_list", New Object() {company_id, company_key}, Me.fensavo_get_color_listOperationCompleted, userState)
    End Sub

End Class
