' Calls four remote SOAP operations for exchanging order data and reports, plus the data types and
' completion arguments those calls use. Each operation is offered in three call styles that share
' one wire format: a blocking call, a Begin/End pair built on IAsyncResult, and an event-based
' Async overload that ends in a completion event. Every call sends its arguments as an object
' array in parameter order and reads element 0 of the returned array as the result. Each
' event-based call lazily creates a SendOrPostCallback field that routes completion into a private
' handler, which raises the matching public event.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Holds the completion delegate for fensavo_receive_data_datasetAsync. It stays Nothing
        ''' until the first Async call, is then created once and reused by every later Async call of
        ''' this operation on this instance.
        ''' </summary>
        Private fensavo_receive_data_datasetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for fensavo_new_order_available_from_external_sourceAsync. Like the
        ''' other three delegate fields, it is filled on first use and never reset.
        ''' </summary>
        Private fensavo_new_order_available_from_external_sourceOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for fensavo_get_orders_from_external_sourceAsync. Concurrent Async
        ''' calls of this operation all share this one delegate and tell their results apart by
        ''' userState.
        ''' </summary>
        Private fensavo_get_orders_from_external_sourceOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for fensavo_update_orders_from_external_source_statusAsync. It is
        ''' created on first use like the others.
        ''' </summary>
        Private fensavo_update_orders_from_external_source_statusOperationCompleted As System.Threading.SendOrPostCallback
        
        
        
        
        
        ''' <summary>
        ''' The action string and the two namespaces must match the server's contract exactly, or
        ''' the server will not recognise the request. With Literal use and Wrapped style, the
        ''' arguments travel as child elements of one wrapper element. The parameter names of the
        ''' method below therefore become element names, so renaming a parameter changes the
        ''' message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_receive_data_dataset", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_receive_data_dataset(ByVal company_id As String, ByVal company_key As String, ByVal dataset As System.Data.DataSet) As System.Data.DataSet
            ' The array must list the arguments in the same order as the method's parameters,
            ' because Invoke pairs them by position. The dataset argument is serialized into the
            ' request body together with the two company strings.
            Dim results() As Object = Me.Invoke("fensavo_receive_data_dataset", New Object() {company_id, company_key, dataset})
            ' Element 0 of the returned array holds the operation's return value. If the response
            ' carries no DataSet, the cast yields Nothing rather than an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking. The returned IAsyncResult must later be handed
        ''' to Endfensavo_receive_data_dataset to collect the result. The callback and asyncState
        ''' are passed through to BeginInvoke unchanged.
        ''' </summary>
        Public Function Beginfensavo_receive_data_dataset(ByVal company_id As String, ByVal company_key As String, ByVal dataset As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_receive_data_dataset", New Object() {company_id, company_key, dataset}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the call started by the matching Begin finishes. Any failure from that call
        ''' is thrown here rather than at Begin.
        ''' </summary>
        Public Function Endfensavo_receive_data_dataset(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke expects an IAsyncResult obtained from BeginInvoke on this same instance.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. The caller then has no token of
        ''' its own to give to CancelAsync or to match against in the completion event.
        ''' </summary>
        Public Overloads Sub fensavo_receive_data_datasetAsync(ByVal company_id As String, ByVal company_key As String, ByVal dataset As System.Data.DataSet)
            Me.fensavo_receive_data_datasetAsync(company_id, company_key, dataset, Nothing)
        End Sub
        
        ''' <summary>
        ''' The call returns at once. The outcome arrives later through
        ''' Onfensavo_receive_data_datasetOperationCompleted, which raises the completed event with
        ''' this userState.
        ''' </summary>
        Public Overloads Sub fensavo_receive_data_datasetAsync(ByVal company_id As String, ByVal company_key As String, ByVal dataset As System.Data.DataSet, ByVal userState As Object)
            ' The delegate is built only on the first Async call, so later calls reuse the same
            ' instance instead of allocating a new one each time.
            If (Me.fensavo_receive_data_datasetOperationCompleted Is Nothing) Then
                Me.fensavo_receive_data_datasetOperationCompleted = AddressOf Me.Onfensavo_receive_data_datasetOperationCompleted
            End If
            ' InvokeAsync sends the request and, on completion, calls the stored delegate with an
            ' InvokeCompletedEventArgs. That args object carries the results array, any error, the
            ' cancelled flag and this userState.
            Me.InvokeAsync("fensavo_receive_data_dataset", New Object() {company_id, company_key, dataset}, Me.fensavo_receive_data_datasetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The parameter is typed Object because SendOrPostCallback requires that signature. The
        ''' value is the InvokeCompletedEventArgs that InvokeAsync built.
        ''' </summary>
        Private Sub Onfensavo_receive_data_datasetOperationCompleted(ByVal arg As Object)
            ' fensavo_receive_data_datasetCompletedEvent is the hidden field VB creates behind the
            ' event. It is Nothing while no handler is attached, and then the finished call's
            ' result, error and cancelled state are all dropped without any notice.
            If (Not (Me.fensavo_receive_data_datasetCompletedEvent) Is Nothing) Then
                ' This callback is handed only to InvokeAsync in the overload above, so arg is
                ' always the InvokeCompletedEventArgs that InvokeAsync supplies.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is passed on without being read. A failed or cancelled
                ' call therefore only throws when a handler reads Result, not here.
                RaiseEvent fensavo_receive_data_datasetCompleted(Me, New fensavo_receive_data_datasetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The action string is split across two lines by concatenation. The joined text must still
        ''' equal the action the server expects, so any edit must keep both halves intact.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_new_order_available_from_externa"& _ 
            "l_source", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_new_order_available_from_external_source(ByVal company_id As String, ByVal company_key As String, ByVal erp_resource As String, ByVal work_order_no As String) As String
            ' The four values are sent in this order and must stay aligned with the parameter
            ' list.
            Dim results() As Object = Me.Invoke("fensavo_new_order_available_from_external_source", New Object() {company_id, company_key, erp_resource, work_order_no})
            ' If the response element is empty, the cast gives Nothing, so callers cannot tell
            ' that apart from a reply the server never filled.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the same request. The IAsyncResult it returns is the only handle
        ''' for collecting the String result later.
        ''' </summary>
        Public Function Beginfensavo_new_order_available_from_external_source(ByVal company_id As String, ByVal company_key As String, ByVal erp_resource As String, ByVal work_order_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_new_order_available_from_external_source", New Object() {company_id, company_key, erp_resource, work_order_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until completion and rethrows any error that occurred during the call.
        ''' </summary>
        Public Function Endfensavo_new_order_available_from_external_source(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so the event handler cannot tell overlapping calls made
        ''' through this overload apart.
        ''' </summary>
        Public Overloads Sub fensavo_new_order_available_from_external_sourceAsync(ByVal company_id As String, ByVal company_key As String, ByVal erp_resource As String, ByVal work_order_no As String)
            Me.fensavo_new_order_available_from_external_sourceAsync(company_id, company_key, erp_resource, work_order_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same lazy-delegate-then-InvokeAsync sequence as the other Async overloads.
        ''' Only the operation name and argument array differ.
        ''' </summary>
        Public Overloads Sub fensavo_new_order_available_from_external_sourceAsync(ByVal company_id As String, ByVal company_key As String, ByVal erp_resource As String, ByVal work_order_no As String, ByVal userState As Object)
            ' Nothing only before the first Async call of this operation.
            If (Me.fensavo_new_order_available_from_external_sourceOperationCompleted Is Nothing) Then
                Me.fensavo_new_order_available_from_external_sourceOperationCompleted = AddressOf Me.Onfensavo_new_order_available_from_external_sourceOperationCompleted
            End If
            ' The operation name string must equal the one in the attribute's action path. It is
            ' how InvokeAsync finds the method metadata.
            Me.InvokeAsync("fensavo_new_order_available_from_external_source", New Object() {company_id, company_key, erp_resource, work_order_no}, Me.fensavo_new_order_available_from_external_sourceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the request finishes, whether it succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub Onfensavo_new_order_available_from_external_sourceOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the outcome, including any error, is discarded.
            If (Not (Me.fensavo_new_order_available_from_external_sourceCompletedEvent) Is Nothing) Then
                ' Same cast as in the other completion handlers. InvokeAsync is the only caller of
                ' this delegate.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged into the event
                ' arguments.
                RaiseEvent fensavo_new_order_available_from_external_sourceCompleted(Me, New fensavo_new_order_available_from_external_sourceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only the two company strings and returns a DataSet, so the request body holds just
        ''' those two elements inside the wrapper.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_orders_from_external_source", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_orders_from_external_source(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Argument array of two, in parameter order.
            Dim results() As Object = Me.Invoke("fensavo_get_orders_from_external_source", New Object() {company_id, company_key})
            ' A reply without a DataSet yields Nothing, so callers must check for Nothing before
            ' reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begins the same two-argument request. Pair it with
        ''' Endfensavo_get_orders_from_external_source to read the DataSet.
        ''' </summary>
        Public Function Beginfensavo_get_orders_from_external_source(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_orders_from_external_source", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for and unwraps the DataSet of the matching Begin call. A transport or server
        ''' error is thrown here.
        ''' </summary>
        Public Function Endfensavo_get_orders_from_external_source(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_get_orders_from_external_sourceAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_orders_from_external_sourceAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns immediately. The DataSet is delivered through the completed event, not as a
        ''' return value.
        ''' </summary>
        Public Overloads Sub fensavo_get_orders_from_external_sourceAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Lazy one-time creation of the shared completion delegate.
            If (Me.fensavo_get_orders_from_external_sourceOperationCompleted Is Nothing) Then
                Me.fensavo_get_orders_from_external_sourceOperationCompleted = AddressOf Me.Onfensavo_get_orders_from_external_sourceOperationCompleted
            End If
            ' The userState given here is the one that CancelAsync must receive to cancel this
            ' specific call.
            Me.InvokeAsync("fensavo_get_orders_from_external_source", New Object() {company_id, company_key}, Me.fensavo_get_orders_from_external_sourceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion entry point for fensavo_get_orders_from_external_sourceAsync.
        ''' </summary>
        Private Sub Onfensavo_get_orders_from_external_sourceOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when no handler is attached.
            If (Not (Me.fensavo_get_orders_from_external_sourceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet stays inside the Results array until a handler reads Result.
                RaiseEvent fensavo_get_orders_from_external_sourceCompleted(Me, New fensavo_get_orders_from_external_sourceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Second action split by concatenation. Both halves together form the operation's action
        ''' name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_orders_from_external_source"& _ 
            "_status", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_orders_from_external_source_status(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal status As String) As System.Data.DataSet
            ' The order here (company_id, company_key, record_no, status) must match the parameter
            ' order for the server to bind the values correctly.
            Dim results() As Object = Me.Invoke("fensavo_update_orders_from_external_source_status", New Object() {company_id, company_key, record_no, status})
            ' The status update returns a DataSet, which is Nothing when the response holds none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the status update without blocking. Its result is read through
        ''' Endfensavo_update_orders_from_external_source_status.
        ''' </summary>
        Public Function Beginfensavo_update_orders_from_external_source_status(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal status As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_orders_from_external_source_status", New Object() {company_id, company_key, record_no, status}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any error from the update and otherwise returns the DataSet.
        ''' </summary>
        Public Function Endfensavo_update_orders_from_external_source_status(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_update_orders_from_external_source_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal status As String)
            Me.fensavo_update_orders_from_external_source_statusAsync(company_id, company_key, record_no, status, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates the completion delegate, then sends the four arguments through
        ''' InvokeAsync.
        ''' </summary>
        Public Overloads Sub fensavo_update_orders_from_external_source_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal status As String, ByVal userState As Object)
            ' The check-then-assign pair runs on the calling thread each time an Async call is
            ' made.
            If (Me.fensavo_update_orders_from_external_source_statusOperationCompleted Is Nothing) Then
                Me.fensavo_update_orders_from_external_source_statusOperationCompleted = AddressOf Me.Onfensavo_update_orders_from_external_source_statusOperationCompleted
            End If
            ' The operation name must stay identical to the one used by the blocking and Begin
            ' variants.
            Me.InvokeAsync("fensavo_update_orders_from_external_source_status", New Object() {company_id, company_key, record_no, status}, Me.fensavo_update_orders_from_external_source_statusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the InvokeCompletedEventArgs for a finished status update.
        ''' </summary>
        Private Sub Onfensavo_update_orders_from_external_source_statusOperationCompleted(ByVal arg As Object)
            ' The result is dropped unless a handler is attached.
            If (Not (Me.fensavo_update_orders_from_external_source_statusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the status completed event, carrying the error or cancellation state so
                ' that reading Result can throw.
                RaiseEvent fensavo_update_orders_from_external_source_statusCompleted(Me, New fensavo_update_orders_from_external_source_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The base method is not public, so Shadows re-exposes it to callers with the same
        ''' signature. Pass the same userState object that was given to an Async overload. That call
        ''' then completes with Cancelled set, and its completion event still fires.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' All cancellation work is delegated to the base protocol class.
            MyBase.CancelAsync(userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' A plain data holder serialized by XmlSerializer under the given XML type namespace. That
    ''' namespace must match the server's schema for the elements to bind on reading.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fensavo.se/ws/Service1")>  _
    Public Class FensavoReturnData
        
        ''' <summary>
        ''' Defaults to 0 when the response omits the element, since an Integer field cannot be
        ''' Nothing.
        ''' </summary>
        Private call_codeField As Integer
        
        ''' <summary>
        ''' Stays Nothing when the element is absent from the XML.
        ''' </summary>
        Private call_messageField As String
        
        ''' <summary>
        ''' An Integer rather than text, despite the name. It defaults to 0 when absent.
        ''' </summary>
        Private call_message_translationField As Integer
        
        ''' <summary>
        ''' Property names become XML element names, so renaming a property changes the wire format.
        ''' </summary>
        Public Property call_code() As Integer
            Get
                Return Me.call_codeField
            End Get
            Set
                Me.call_codeField = value
            End Set
        End Property
        
        Public Property call_message() As String
            Get
                Return Me.call_messageField
            End Get
            Set
                Me.call_messageField = value
            End Set
        End Property
        
        Public Property call_message_translation() As Integer
            Get
                Return Me.call_message_translationField
            End Get
            Set
                Me.call_message_translationField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Eight Short fields that XmlSerializer reads and writes under the service namespace. The
    ''' class enforces no calendar or clock rules, so any combination of values is stored as given.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fensavo.se/ws/Service1")>  _
    Public Class SYSTEMTIME
        
        ''' <summary>
        ''' Short holds -32768 to 32767. A larger value from the XML fails deserialization instead
        ''' of wrapping around.
        ''' </summary>
        Private yearField As Short
        
        ''' <summary>
        ''' No range check is made, so a month of 0 or 13 is kept as given.
        ''' </summary>
        Private monthField As Short
        
        Private dayOfWeekField As Short
        
        ''' <summary>
        ''' Day is not checked against Month or Year, so a 31st of a 30-day month is accepted.
        ''' </summary>
        Private dayField As Short
        
        ''' <summary>
        ''' Hour, Minute and Second carry no bounds in this class.
        ''' </summary>
        Private hourField As Short
        
        Private minuteField As Short
        
        Private secondField As Short
        
        ''' <summary>
        ''' Milliseconds is a Short like the other parts and is serialized as its own element.
        ''' </summary>
        Private millisecondsField As Short
        
        Public Property Year() As Short
            Get
                Return Me.yearField
            End Get
            Set
                Me.yearField = value
            End Set
        End Property
        
        Public Property Month() As Short
            Get
                Return Me.monthField
            End Get
            Set
                Me.monthField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Short rather than an enum, and never derived from Year, Month and Day. It can
        ''' therefore disagree with the date the other fields describe.
        ''' </summary>
        Public Property DayOfWeek() As Short
            Get
                Return Me.dayOfWeekField
            End Get
            Set
                Me.dayOfWeekField = value
            End Set
        End Property
        
        Public Property Day() As Short
            Get
                Return Me.dayField
            End Get
            Set
                Me.dayField = value
            End Set
        End Property
        
        Public Property Hour() As Short
            Get
                Return Me.hourField
            End Get
            Set
                Me.hourField = value
            End Set
        End Property
        
        Public Property Minute() As Short
            Get
                Return Me.minuteField
            End Get
            Set
                Me.minuteField = value
            End Set
        End Property
        
        Public Property Second() As Short
            Get
                Return Me.secondField
            End Get
            Set
                Me.secondField = value
            End Set
        End Property
        
        Public Property Milliseconds() As Short
            Get
                Return Me.millisecondsField
            End Get
            Set
                Me.millisecondsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for an operation whose result is a DataSet. The results array is held
    ''' until Result is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fensavo_get_latest_work_order_with_tool_idCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The raw results array from the finished call. Element 0 is the return value.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend limits construction to code in the same assembly. The base constructor records
        ''' the error, cancelled flag and userState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reading Result first checks the stored outcome, so it throws for a failed or cancelled
        ''' call instead of returning a value.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws a TargetInvocationException wrapping Error if the call failed, or an
                ' InvalidOperationException if it was cancelled. Either way the array is never
                ' indexed.
                Me.RaiseExceptionIfNecessary
                ' Reached only for a completed call. An absent DataSet reads as Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for an operation that returns a Boolean.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fensavo_create_setting_property_groupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stored as Object, so the Boolean stays boxed until Result unboxes it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the results array alongside the base class state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same check-then-cast pattern as the DataSet variant, ending in a Boolean.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' CType of Nothing to Boolean gives False. A reply with no value therefore reads
                ' exactly like a genuine False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Boolean completion arguments with the same behaviour as the class above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fensavo_update_setting_property_groupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws on error or cancellation, otherwise unboxes element 0 as a Boolean.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A missing element reads as False here too.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Another Boolean completion type. It differs from its siblings only by name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fensavo_delete_setting_property_groupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reading this after a cancelled call throws InvalidOperationException rather than
        ''' returning False.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' DataSet completion arguments. Result is checked before the cast, as in every class here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fensavo_get_statistics_stop_reasons_by_stop_groupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' An error stored in the base class surfaces on each read of Result, not just the first.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' DataSet completion arguments for another operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fensavo_get_statistics_run_time_stop_timeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reading Result repeatedly returns the same stored DataSet reference and does not send a
        ''' new request.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Boolean completion arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fensavo_create_tool_setting_tool_propertyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The underlying call may have succeeded with False, so check Error and Cancelled first
        ''' when False must be told apart from a failure.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' DataSet completion arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fensavo_get_tool_setting_tool_propertyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns Nothing if the response carried no DataSet.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' DataSet completion arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fensavo_get_tool_machine_setting_tool_type_propertyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws on a failed or cancelled call before indexing the array.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' DataSet completion arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fensavo_report_TAK_data_16_1_87CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The name's digits are part of the identifier as it stands. The property behaves like
        ''' every other DataSet Result here.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' DataSet completion arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fensavo_report_TAK_data_16_1_124CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Check, then cast element 0 to DataSet.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' DataSet completion arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fensavo_report_TAK_data_21_3_0CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same guarded read as the other DataSet results.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' DataSet completion arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fensavo_get_machine_machine_setting_machine_propertyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Nothing when the server returned no DataSet.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose result is a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fensavo_get_Pyramid_dateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' After the guard, element 0 is cast to String.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A missing value gives Nothing, not an empty string, so callers should test for
                ' both.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' DataSet completion arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fensavo_central_local_testCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws if the call failed or was cancelled.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' DataSet completion arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fensavo_get_pallet_flag_erp_reportingsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The guard runs before the array is touched.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Boolean completion arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fensavo_update_pallet_flag_erp_reportings_statusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' False is also what a missing reply element yields.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Boolean completion arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fensavo_cancel_pallet_flag_erp_reportings_statusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws on cancellation rather than reporting False.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments that return a String, unlike the Boolean class of a similar name above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fensavo_cancel_pallet_flag_erp_reportings_status_21_3_0CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Because this returns a String rather than a Boolean, code switched from the similarly
        ''' named Boolean operation must change how it reads Result.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' String completion arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fensavo_save_pallet_flag_16_1_87CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Nothing when the reply element is absent.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' String completion arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fensavo_save_pallet_flag_16_1_94CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Guarded read of element 0 as a String.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' String completion arguments, the last of this group.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fensavo_save_pallet_flag_16_1_123CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same behaviour as the other String results: it throws on error or cancellation and
        ''' otherwise returns element 0, which may be Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
End Namespace
