' Exposes remote SOAP operations as methods of the Service1 client proxy: scrap reporting, a
' cavity count lookup by tool, availability and efficiency statistics, automatic stop reason
' records and detail planning. Each synchronous method packs its arguments into an object array,
' sends it through Invoke and casts element 0 of the reply. The Begin/End pairs do the same
' through BeginInvoke and EndInvoke, and the Async overloads go through InvokeAsync to a private
' handler that raises that operation's Completed event. The operation name string in every call
' must match a method carrying the SoapDocumentMethod attribute, because the base class looks that
' method up to build and read the message. The only state these methods touch is one completion
' delegate field per operation, created on the first async call and reused afterwards, plus the
' hidden backing fields of the Completed events.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts the scrap report without blocking. The returned IAsyncResult must later go to
        ''' Endfensavo_receive_scrap_16_1_112, and the callback runs on a thread pool thread, not in
        ''' the caller's context.
        ''' </summary>
        Public Function Beginfensavo_receive_scrap_16_1_112(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal scrap_text As String, ByVal employee As String, ByVal dsAlarms As DataSet, ByVal bolAssign_porder As Boolean, ByVal trigger_logic As Integer, ByVal ManufactOrderNo As String, ByVal ManufactOrderRow As String, ByVal ManufactOrderLineNo As String, ByVal warehouse_location As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The sixteen values are boxed in the exact order of the operation's parameters, and
            ' the base class matches them to message elements by position. Inserting or reordering
            ' an entry shifts every later value onto the wrong element without any compile error.
            ' scrap_qty goes out as a Double, trigger_logic as an Integer and dsAlarms as a
            ' serialized DataSet. Errors do not surface here; they appear when the End method is
            ' called.
            Return Me.BeginInvoke("fensavo_receive_scrap_16_1_112", New Object() {company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty, scrap_text, employee, dsAlarms, bolAssign_porder, trigger_logic, ManufactOrderNo, ManufactOrderRow, ManufactOrderLineNo, warehouse_location}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult from the matching Begin call. EndInvoke blocks until the reply
        ''' arrives if it has not yet, and rethrows here any transport error or SOAP fault from that
        ''' call.
        ''' </summary>
        Public Function Endfensavo_receive_scrap_16_1_112(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 of the result array holds the operation's return value. Because the target
            ' type is String, a nil return element comes back as Nothing rather than throwing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Shortcut overload that passes Nothing as the user state. With Nothing as the state, the
        ''' base class rejects a second call made before the first has finished, so callers that
        ''' overlap requests must use the overload below with a distinct userState for each call.
        ''' </summary>
        Public Overloads Sub fensavo_receive_scrap_16_1_112Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal scrap_text As String, ByVal employee As String, ByVal dsAlarms As DataSet, ByVal bolAssign_porder As Boolean, ByVal trigger_logic As Integer, ByVal ManufactOrderNo As String, ByVal ManufactOrderRow As String, ByVal ManufactOrderLineNo As String, ByVal warehouse_location As String)
            Me.fensavo_receive_scrap_16_1_112Async(company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty, scrap_text, employee, dsAlarms, bolAssign_porder, trigger_logic, ManufactOrderNo, ManufactOrderRow, ManufactOrderLineNo, warehouse_location, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_receive_scrap_16_1_112Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal scrap_text As String, ByVal employee As String, ByVal dsAlarms As DataSet, ByVal bolAssign_porder As Boolean, ByVal trigger_logic As Integer, ByVal ManufactOrderNo As String, ByVal ManufactOrderRow As String, ByVal ManufactOrderLineNo As String, ByVal warehouse_location As String, ByVal userState As Object)
            ' The completion delegate is created on the first async call and then reused by every
            ' later call to this operation. The handler it points to is what turns the base
            ' class's untyped callback into the typed Completed event.
            If (Me.fensavo_receive_scrap_16_1_112OperationCompleted Is Nothing) Then
                Me.fensavo_receive_scrap_16_1_112OperationCompleted = AddressOf Me.Onfensavo_receive_scrap_16_1_112OperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context, so in a UI application
            ' the completion delegate, and therefore the Completed event, runs on the thread that
            ' started the call. userState is handed back unchanged in the event arguments, which
            ' lets a handler tell concurrent calls apart.
            Me.InvokeAsync("fensavo_receive_scrap_16_1_112", New Object() {company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty, scrap_text, employee, dsAlarms, bolAssign_porder, trigger_logic, ManufactOrderNo, ManufactOrderRow, ManufactOrderLineNo, warehouse_location}, Me.fensavo_receive_scrap_16_1_112OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class's completion notice for this operation. InvokeAsync supplies an
        ''' InvokeCompletedEventArgs as arg, so the cast below matches every callback that arrives
        ''' through that route.
        ''' </summary>
        Private Sub Onfensavo_receive_scrap_16_1_112OperationCompleted(ByVal arg As Object)
            ' The event's hidden backing field is Nothing while no handler is attached. In that
            ' case the reply, including any error, is dropped without building event arguments.
            If (Not (Me.fensavo_receive_scrap_16_1_112CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across as they are. When the
                ' call failed, Error holds the exception and Results should not be relied on.
                RaiseEvent fensavo_receive_scrap_16_1_112Completed(Me, New fensavo_receive_scrap_16_1_112CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal, wrapped style: the request is one element named after the operation in
        ''' the service namespace, with one child per parameter in declaration order, and the reply
        ''' is wrapped the same way. The first argument is the SOAP action header value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_receive_scrap_16_1_112_temp", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_receive_scrap_16_1_112_temp(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal scrap_text As String, ByVal employee As String, ByVal bolAssign_porder As Boolean, ByVal trigger_logic As Integer, ByVal ManufactOrderNo As String, ByVal ManufactOrderRow As String, ByVal ManufactOrderLineNo As String, ByVal warehouse_location As String) As String
            ' Sends the same values as the scrap report above except dsAlarms: fifteen instead of
            ' sixteen. So the tenth element is bolAssign_porder here but dsAlarms in the
            ' sixteen-value call. Invoke blocks the calling thread until the reply arrives or the
            ' proxy Timeout expires, and throws on a SOAP fault or transport error.
            Dim results() As Object = Me.Invoke("fensavo_receive_scrap_16_1_112_temp", New Object() {company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty, scrap_text, employee, bolAssign_porder, trigger_logic, ManufactOrderNo, ManufactOrderRow, ManufactOrderLineNo, warehouse_location})
            ' The string is returned exactly as the service sent it. Nothing is parsed or checked
            ' here, so callers decide what counts as success.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin/End counterpart of the _temp call above. The name string must stay identical to
        ''' the attributed method's name, or the base class cannot find the SOAP settings it
        ''' serializes against.
        ''' </summary>
        Public Function Beginfensavo_receive_scrap_16_1_112_temp(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal scrap_text As String, ByVal employee As String, ByVal bolAssign_porder As Boolean, ByVal trigger_logic As Integer, ByVal ManufactOrderNo As String, ByVal ManufactOrderRow As String, ByVal ManufactOrderLineNo As String, ByVal warehouse_location As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_receive_scrap_16_1_112_temp", New Object() {company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty, scrap_text, employee, bolAssign_porder, trigger_logic, ManufactOrderNo, ManufactOrderRow, ManufactOrderLineNo, warehouse_location}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass only the IAsyncResult from the _temp Begin method. The cast of element 0 to String
        ''' assumes this operation's reply shape.
        ''' </summary>
        Public Function Endfensavo_receive_scrap_16_1_112_temp(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Uses the same Nothing-state shortcut as the sixteen-value version, so it carries the
        ''' same limit of one outstanding call at a time.
        ''' </summary>
        Public Overloads Sub fensavo_receive_scrap_16_1_112_tempAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal scrap_text As String, ByVal employee As String, ByVal bolAssign_porder As Boolean, ByVal trigger_logic As Integer, ByVal ManufactOrderNo As String, ByVal ManufactOrderRow As String, ByVal ManufactOrderLineNo As String, ByVal warehouse_location As String)
            Me.fensavo_receive_scrap_16_1_112_tempAsync(company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty, scrap_text, employee, bolAssign_porder, trigger_logic, ManufactOrderNo, ManufactOrderRow, ManufactOrderLineNo, warehouse_location, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_receive_scrap_16_1_112_tempAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal scrap_text As String, ByVal employee As String, ByVal bolAssign_porder As Boolean, ByVal trigger_logic As Integer, ByVal ManufactOrderNo As String, ByVal ManufactOrderRow As String, ByVal ManufactOrderLineNo As String, ByVal warehouse_location As String, ByVal userState As Object)
            ' This operation has its own delegate field, handler and event, separate from the
            ' sixteen-value operation. A subscriber to one Completed event never hears about the
            ' other operation's replies.
            If (Me.fensavo_receive_scrap_16_1_112_tempOperationCompleted Is Nothing) Then
                Me.fensavo_receive_scrap_16_1_112_tempOperationCompleted = AddressOf Me.Onfensavo_receive_scrap_16_1_112_tempOperationCompleted
            End If
            ' The array order mirrors the parameters of the synchronous _temp method, which the
            ' base class uses to serialize the request.
            Me.InvokeAsync("fensavo_receive_scrap_16_1_112_temp", New Object() {company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty, scrap_text, employee, bolAssign_porder, trigger_logic, ManufactOrderNo, ManufactOrderRow, ManufactOrderLineNo, warehouse_location}, Me.fensavo_receive_scrap_16_1_112_tempOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_receive_scrap_16_1_112_tempOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_receive_scrap_16_1_112_tempCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A cancelled call still raises the event, with Cancelled set and the same
                ' userState that started it.
                RaiseEvent fensavo_receive_scrap_16_1_112_tempCompleted(Me, New fensavo_receive_scrap_16_1_112_tempCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_SF187_cavity_count_from_Monitor", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_SF187_cavity_count_from_Monitor(ByVal tool_id As String) As Integer
            ' Unlike the other operations here, no company_id and company_key pair is sent. The
            ' request body holds the tool identifier alone.
            Dim results() As Object = Me.Invoke("fensavo_get_SF187_cavity_count_from_Monitor", New Object() {tool_id})
            ' CType turns a Nothing element into 0 for Integer. So a caller also sees 0 if the
            ' reply carries no value, and cannot tell that apart from a real count of zero at this
            ' level.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Only tool_id is sent. Pass the returned IAsyncResult to
        ''' Endfensavo_get_SF187_cavity_count_from_Monitor.
        ''' </summary>
        Public Function Beginfensavo_get_SF187_cavity_count_from_Monitor(ByVal tool_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The one-element array must still line up with the single parameter of the attributed
            ' synchronous method.
            Return Me.BeginInvoke("fensavo_get_SF187_cavity_count_from_Monitor", New Object() {tool_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the call from the matching Begin completes, and rethrows its error.
        ''' Otherwise it returns the same Integer conversion as the synchronous call.
        ''' </summary>
        Public Function Endfensavo_get_SF187_cavity_count_from_Monitor(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub fensavo_get_SF187_cavity_count_from_MonitorAsync(ByVal tool_id As String)
            ' Passing Nothing limits this operation to one outstanding async call per proxy
            ' instance.
            Me.fensavo_get_SF187_cavity_count_from_MonitorAsync(tool_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_SF187_cavity_count_from_MonitorAsync(ByVal tool_id As String, ByVal userState As Object)
            ' Create the delegate only if none exists yet, so repeated lookups for different tools
            ' share one completion handler.
            If (Me.fensavo_get_SF187_cavity_count_from_MonitorOperationCompleted Is Nothing) Then
                Me.fensavo_get_SF187_cavity_count_from_MonitorOperationCompleted = AddressOf Me.Onfensavo_get_SF187_cavity_count_from_MonitorOperationCompleted
            End If
            ' Each tool lookup started here reports back through the same handler. The userState
            ' argument is the only way to match a reply to the tool_id that produced it.
            Me.InvokeAsync("fensavo_get_SF187_cavity_count_from_Monitor", New Object() {tool_id}, Me.fensavo_get_SF187_cavity_count_from_MonitorOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_SF187_cavity_count_from_MonitorOperationCompleted(ByVal arg As Object)
            ' Skips building event arguments when nothing has subscribed, so a fire-and-forget
            ' lookup costs only the network call.
            If (Not (Me.fensavo_get_SF187_cavity_count_from_MonitorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_SF187_cavity_count_from_MonitorCompleted(Me, New fensavo_get_SF187_cavity_count_from_MonitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_availability_statistics_16_1_75", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_availability_statistics_16_1_75(ByVal company_id As String, ByVal company_key As String, ByVal criteria As String, ByVal value As String, ByVal start_date As String, ByVal end_date As String) As DataSet
            ' The six values are all strings, including start_date and end_date. Their format is
            ' whatever the service parses, and the proxy does no validation or conversion.
            Dim results() As Object = Me.Invoke("fensavo_get_availability_statistics_16_1_75", New Object() {company_id, company_key, criteria, value, start_date, end_date})
            ' Returns the DataSet read from the reply. A nil result gives Nothing, so callers
            ' should check it before reading Tables.
            Return CType(results(0),DataSet)
        End Function
        
        Public Function Beginfensavo_get_availability_statistics_16_1_75(ByVal company_id As String, ByVal company_key As String, ByVal criteria As String, ByVal value As String, ByVal start_date As String, ByVal end_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same six values in the same order as the synchronous call. The DataSet is only
            ' available once the End method runs.
            Return Me.BeginInvoke("fensavo_get_availability_statistics_16_1_75", New Object() {company_id, company_key, criteria, value, start_date, end_date}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_availability_statistics_16_1_75(ByVal asyncResult As System.IAsyncResult) As DataSet
            ' Rethrows any failure of the call started by the matching Begin. On success it yields
            ' the same DataSet conversion as the synchronous method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_availability_statistics_16_1_75Async(ByVal company_id As String, ByVal company_key As String, ByVal criteria As String, ByVal value As String, ByVal start_date As String, ByVal end_date As String)
            ' Shortcut with a Nothing state, so statistics requests must not overlap through this
            ' overload.
            Me.fensavo_get_availability_statistics_16_1_75Async(company_id, company_key, criteria, value, start_date, end_date, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_availability_statistics_16_1_75Async(ByVal company_id As String, ByVal company_key As String, ByVal criteria As String, ByVal value As String, ByVal start_date As String, ByVal end_date As String, ByVal userState As Object)
            ' One delegate per proxy instance serves every async statistics request for this
            ' operation.
            If (Me.fensavo_get_availability_statistics_16_1_75OperationCompleted Is Nothing) Then
                Me.fensavo_get_availability_statistics_16_1_75OperationCompleted = AddressOf Me.Onfensavo_get_availability_statistics_16_1_75OperationCompleted
            End If
            ' The same six-value array as the synchronous form. The reply DataSet is delivered
            ' inside the Completed event arguments rather than returned.
            Me.InvokeAsync("fensavo_get_availability_statistics_16_1_75", New Object() {company_id, company_key, criteria, value, start_date, end_date}, Me.fensavo_get_availability_statistics_16_1_75OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_availability_statistics_16_1_75OperationCompleted(ByVal arg As Object)
            ' With no subscriber the downloaded DataSet is discarded on arrival.
            If (Not (Me.fensavo_get_availability_statistics_16_1_75CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_availability_statistics_16_1_75Completed(Me, New fensavo_get_availability_statistics_16_1_75CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_statistics_eff_16_1_75", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_eff_16_1_75(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal category As String, ByVal value As String, ByVal start_date As String, ByVal stop_date As String) As DataSet
            ' Seven values: choice is the only Integer and sits third, between company_key and
            ' category, and start_date and stop_date are the last two. Swapping category and value
            ' would still compile and serialize, sending each string under the other's element.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_eff_16_1_75", New Object() {company_id, company_key, choice, category, value, start_date, stop_date})
            ' A nil reply becomes Nothing through the cast.
            Return CType(results(0),DataSet)
        End Function
        
        Public Function Beginfensavo_get_statistics_eff_16_1_75(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal category As String, ByVal value As String, ByVal start_date As String, ByVal stop_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same argument order as the synchronous call. Any fault surfaces only from
            ' the matching End method.
            Return Me.BeginInvoke("fensavo_get_statistics_eff_16_1_75", New Object() {company_id, company_key, choice, category, value, start_date, stop_date}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_statistics_eff_16_1_75(ByVal asyncResult As System.IAsyncResult) As DataSet
            ' Returns the DataSet, or rethrows the error, from the call started by the matching
            ' Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_statistics_eff_16_1_75Async(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal category As String, ByVal value As String, ByVal start_date As String, ByVal stop_date As String)
            ' Passes Nothing as the state, with the one-call-at-a-time limit that brings.
            Me.fensavo_get_statistics_eff_16_1_75Async(company_id, company_key, choice, category, value, start_date, stop_date, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_statistics_eff_16_1_75Async(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal category As String, ByVal value As String, ByVal start_date As String, ByVal stop_date As String, ByVal userState As Object)
            ' The delegate is created once and kept, so later async calls skip this assignment.
            If (Me.fensavo_get_statistics_eff_16_1_75OperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_eff_16_1_75OperationCompleted = AddressOf Me.Onfensavo_get_statistics_eff_16_1_75OperationCompleted
            End If
            ' Completion runs on the context captured when this call starts. A handler that
            ' updates UI can touch controls directly only if the call itself was started on the UI
            ' thread.
            Me.InvokeAsync("fensavo_get_statistics_eff_16_1_75", New Object() {company_id, company_key, choice, category, value, start_date, stop_date}, Me.fensavo_get_statistics_eff_16_1_75OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_statistics_eff_16_1_75OperationCompleted(ByVal arg As Object)
            ' Raising the event only when a handler is attached avoids allocating event arguments
            ' for unobserved calls.
            If (Not (Me.fensavo_get_statistics_eff_16_1_75CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_statistics_eff_16_1_75Completed(Me, New fensavo_get_statistics_eff_16_1_75CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_automatic_stopreasons", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_automatic_stopreasons(ByVal company_id As String, ByVal company_key As String) As DataSet
            ' Only the company pair is sent, and the returned DataSet is passed through untouched.
            Dim results() As Object = Me.Invoke("fensavo_get_automatic_stopreasons", New Object() {company_id, company_key})
            ' Nothing comes back if the reply holds no DataSet, so callers should check before
            ' use.
            Return CType(results(0),DataSet)
        End Function
        
        Public Function Beginfensavo_get_automatic_stopreasons(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Two-value request. The callback, if given, fires once the reply or an error is in,
            ' and the End method must then be called to obtain either.
            Return Me.BeginInvoke("fensavo_get_automatic_stopreasons", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_automatic_stopreasons(ByVal asyncResult As System.IAsyncResult) As DataSet
            ' EndInvoke must be called exactly once per Begin to collect the result or the
            ' exception.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_automatic_stopreasonsAsync(ByVal company_id As String, ByVal company_key As String)
            ' Convenience form with a Nothing state.
            Me.fensavo_get_automatic_stopreasonsAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_automatic_stopreasonsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate field is assigned once and shared across calls of this operation.
            If (Me.fensavo_get_automatic_stopreasonsOperationCompleted Is Nothing) Then
                Me.fensavo_get_automatic_stopreasonsOperationCompleted = AddressOf Me.Onfensavo_get_automatic_stopreasonsOperationCompleted
            End If
            ' The Completed event carries the DataSet and the userState given here.
            Me.InvokeAsync("fensavo_get_automatic_stopreasons", New Object() {company_id, company_key}, Me.fensavo_get_automatic_stopreasonsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_automatic_stopreasonsOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the reply is not surfaced anywhere.
            If (Not (Me.fensavo_get_automatic_stopreasonsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_automatic_stopreasonsCompleted(Me, New fensavo_get_automatic_stopreasonsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_update_auto_stopreasons", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_auto_stopreasons(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal set_stopreason As String, ByVal when_stopreason As String, ByVal verify_from_time As String, ByVal verify_to_time As String, ByVal rule_applied As String, ByVal record_no As Integer) As Boolean
            ' Sends the create operation's eight values in the same order, followed by record_no,
            ' the only Integer. record_no must stay last because the values are matched by
            ' position.
            Dim results() As Object = Me.Invoke("fensavo_update_auto_stopreasons", New Object() {company_id, company_key, machine_id, set_stopreason, when_stopreason, verify_from_time, verify_to_time, rule_applied, record_no})
            ' CType turns a missing Boolean into False, which cannot be told apart from a False
            ' the service sent.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_update_auto_stopreasons(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal set_stopreason As String, ByVal when_stopreason As String, ByVal verify_from_time As String, ByVal verify_to_time As String, ByVal rule_applied As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The nine-value array in the same order as the synchronous update. The Boolean
            ' outcome is read later through the End method.
            Return Me.BeginInvoke("fensavo_update_auto_stopreasons", New Object() {company_id, company_key, machine_id, set_stopreason, when_stopreason, verify_from_time, verify_to_time, rule_applied, record_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_update_auto_stopreasons(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Rethrows errors from the update. Otherwise it returns the same Boolean conversion as
            ' the synchronous form.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_update_auto_stopreasonsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal set_stopreason As String, ByVal when_stopreason As String, ByVal verify_from_time As String, ByVal verify_to_time As String, ByVal rule_applied As String, ByVal record_no As Integer)
            ' Supplies Nothing as the state, so only one update may be in flight through this
            ' overload.
            Me.fensavo_update_auto_stopreasonsAsync(company_id, company_key, machine_id, set_stopreason, when_stopreason, verify_from_time, verify_to_time, rule_applied, record_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_auto_stopreasonsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal set_stopreason As String, ByVal when_stopreason As String, ByVal verify_from_time As String, ByVal verify_to_time As String, ByVal rule_applied As String, ByVal record_no As Integer, ByVal userState As Object)
            ' Created lazily and kept, so every later async update reuses this delegate.
            If (Me.fensavo_update_auto_stopreasonsOperationCompleted Is Nothing) Then
                Me.fensavo_update_auto_stopreasonsOperationCompleted = AddressOf Me.Onfensavo_update_auto_stopreasonsOperationCompleted
            End If
            ' Passes the nine values plus userState. The Boolean reply and any error come back in
            ' the Completed event arguments.
            Me.InvokeAsync("fensavo_update_auto_stopreasons", New Object() {company_id, company_key, machine_id, set_stopreason, when_stopreason, verify_from_time, verify_to_time, rule_applied, record_no}, Me.fensavo_update_auto_stopreasonsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_auto_stopreasonsOperationCompleted(ByVal arg As Object)
            ' Only builds and raises the event when a handler is subscribed.
            If (Not (Me.fensavo_update_auto_stopreasonsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_auto_stopreasonsCompleted(Me, New fensavo_update_auto_stopreasonsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_create_auto_stopreasons", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_auto_stopreasons(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal set_stopreason As String, ByVal when_stopreason As String, ByVal verify_from_time As String, ByVal verify_to_time As String, ByVal rule_applied As String) As Boolean
            ' Eight values, all strings: no record number is sent, which is what separates this
            ' request from the update above. verify_from_time and verify_to_time go out as plain
            ' strings in whatever format the caller supplies.
            Dim results() As Object = Me.Invoke("fensavo_create_auto_stopreasons", New Object() {company_id, company_key, machine_id, set_stopreason, when_stopreason, verify_from_time, verify_to_time, rule_applied})
            ' As with the update, a missing Boolean reply reads as False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_create_auto_stopreasons(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal set_stopreason As String, ByVal when_stopreason As String, ByVal verify_from_time As String, ByVal verify_to_time As String, ByVal rule_applied As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same eight-value order as the synchronous create. The result is collected through
            ' the matching End method.
            Return Me.BeginInvoke("fensavo_create_auto_stopreasons", New Object() {company_id, company_key, machine_id, set_stopreason, when_stopreason, verify_from_time, verify_to_time, rule_applied}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_create_auto_stopreasons(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Blocks if needed and returns the Boolean, or rethrows the fault, from the matching
            ' Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_create_auto_stopreasonsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal set_stopreason As String, ByVal when_stopreason As String, ByVal verify_from_time As String, ByVal verify_to_time As String, ByVal rule_applied As String)
            ' Nothing as the state means create calls through this overload must not overlap.
            Me.fensavo_create_auto_stopreasonsAsync(company_id, company_key, machine_id, set_stopreason, when_stopreason, verify_from_time, verify_to_time, rule_applied, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_create_auto_stopreasonsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal set_stopreason As String, ByVal when_stopreason As String, ByVal verify_from_time As String, ByVal verify_to_time As String, ByVal rule_applied As String, ByVal userState As Object)
            ' The create operation keeps its own delegate, separate from the update's, so their
            ' Completed events fire independently.
            If (Me.fensavo_create_auto_stopreasonsOperationCompleted Is Nothing) Then
                Me.fensavo_create_auto_stopreasonsOperationCompleted = AddressOf Me.Onfensavo_create_auto_stopreasonsOperationCompleted
            End If
            ' userState travels with the request and comes back in the completion arguments
            ' unchanged.
            Me.InvokeAsync("fensavo_create_auto_stopreasons", New Object() {company_id, company_key, machine_id, set_stopreason, when_stopreason, verify_from_time, verify_to_time, rule_applied}, Me.fensavo_create_auto_stopreasonsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_create_auto_stopreasonsOperationCompleted(ByVal arg As Object)
            ' Skips the event entirely when nothing is listening.
            If (Not (Me.fensavo_create_auto_stopreasonsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_create_auto_stopreasonsCompleted(Me, New fensavo_create_auto_stopreasonsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_create_detail_planning_16_1_77", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_detail_planning_16_1_77(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal work_order_no As String, ByVal op_no As Integer, ByVal card_no As String, ByVal part_no As String, ByVal part_description As String, ByVal planned_qty As Integer, ByVal tool_id As String, ByVal part_weight As Double, ByVal delivery_date As String, ByVal plan_cycle_time As Double, ByVal planned_setup_time As Double) As Boolean
            ' Fourteen values of mixed types: op_no and planned_qty box as Integer, part_weight,
            ' plan_cycle_time and planned_setup_time as Double, and delivery_date stays a string.
            ' Swapping two neighbours of the same type, such as plan_cycle_time and
            ' planned_setup_time, would still compile and serialize, sending each value under the
            ' other's element.
            Dim results() As Object = Me.Invoke("fensavo_create_detail_planning_16_1_77", New Object() {company_id, company_key, machine_id, work_order_no, op_no, card_no, part_no, part_description, planned_qty, tool_id, part_weight, delivery_date, plan_cycle_time, planned_setup_time})
            ' A missing Boolean reply becomes False here, as with the stop reason operations.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_create_detail_planning_16_1_77(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal work_order_no As String, ByVal op_no As Integer, ByVal card_no As String, ByVal part_no As String, ByVal part_description As String, ByVal planned_qty As Integer, ByVal tool_id As String, ByVal part_weight As Double, ByVal delivery_date As String, ByVal plan_cycle_time As Double, ByVal planned_setup_time As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The fourteen-value array must keep the same order as the synchronous planning call,
            ' because BeginInvoke serializes against that method's parameters.
            Return Me.BeginInvoke("fensavo_create_detail_planning_16_1_77", New Object() {company_id, company_key, machine_id, work_order_no, op_no, card_no, part_no, part_description, planned_qty, tool_id, part_weight, delivery_date, plan_cycle_time, planned_setup_time}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_create_detail_planning_16_1_77(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Returns the Boolean, or rethrows the error, of the planning call started by the
            ' matching Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_create_detail_planning_16_1_77Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal work_order_no As String, ByVal op_no As Integer, ByVal card_no As String, ByVal part_no As String, ByVal part_description As String, ByVal planned_qty As Integer, ByVal tool_id As String, ByVal part_weight As Double, ByVal delivery_date As String, ByVal plan_cycle_time As Double, ByVal planned_setup_time As Double)
            ' Passes Nothing as the state, so a second planning request made before the first
            ' completes is refused by the base class.
            Me.fensavo_create_detail_planning_16_1_77Async(company_id, company_key, machine_id, work_order_no, op_no, card_no, part_no, part_description, planned_qty, tool_id, part_weight, delivery_date, plan_cycle_time, planned_setup_time, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_create_detail_planning_16_1_77Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal work_order_no As String, ByVal op_no As Integer, ByVal card_no As String, ByVal part_no As String, ByVal part_description As String, ByVal planned_qty As Integer, ByVal tool_id As String, ByVal part_weight As Double, ByVal delivery_date As String, ByVal plan_cycle_time As Double, ByVal planned_setup_time As Double, ByVal userState As Object)
            ' The delegate is created on the first planning call and reused for all later ones on
            ' this proxy instance.
            If (Me.fensavo_create_detail_planning_16_1_77OperationCompleted Is Nothing) Then
                Me.fensavo_create_detail_planning_16_1_77OperationCompleted = AddressOf Me.Onfensavo_create_detail_planning_16_1_77OperationCompleted
            End If
            ' Completion arrives through the delegate assigned above, on the context captured at
            ' this call, together with the userState given here.
            Me.InvokeAsync("fensavo_create_detail_planning_16_1_77", New Object() {company_id, company_key, machine_id, work_order_no, op_no, card_no, part_no, part_description, planned_qty, tool_id, part_weight, delivery_date, plan_cycle_time, planned_setup_time}, Me.fensavo_create_detail_planning_16_1_77OperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
