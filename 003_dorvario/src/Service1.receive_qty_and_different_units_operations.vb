' Exposes remote SOAP operations as ordinary .NET calls on a SoapHttpClientProtocol-derived
' client: fetching activity and production-report data sets, posting scrap and good-quantity
' receipts, and requesting a work order number. Every method shown hands the base class an
' operation name string and an Object array of arguments in declared parameter order. Each
' operation has a blocking form, a Begin/End pair and an event-based Async form. The Async form
' routes completion through a lazily created callback delegate to a Completed event. Those
' delegate fields and events are declared in other parts of this partial class and are shared by
' every call of the same operation on one client instance, and each End method needs the
' IAsyncResult returned by its own Begin method.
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
        ''' Finishes a call started by the matching Begin method and unwraps its Boolean reply.
        ''' EndInvoke blocks until the response arrives and rethrows any transport error or SOAP
        ''' fault raised during the call, so failures surface here rather than at Begin time.
        ''' </summary>
        Public Function Endfensavo_create_internal_activity_selection(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Element 0 holds the operation's return value; any out or ref parameters would follow
            ' it in the same array.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' If the reply is Nothing, CType to Boolean yields False rather than throwing, so a
            ' missing value cannot be told apart from a real False reply.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Short overload that forwards with Nothing as userState, so handlers receive Nothing in
        ''' UserState and cannot tell overlapping calls of this operation apart by it.
        ''' </summary>
        Public Overloads Sub fensavo_create_internal_activity_selectionAsync(ByVal company_id As String, ByVal company_key As String, ByVal owner As String, ByVal type As String, ByVal value As String)
            Me.fensavo_create_internal_activity_selectionAsync(company_id, company_key, owner, type, value, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call without blocking and returns at once. The reply arrives only through the
        ''' Completed event, so a handler must already be attached when the call finishes or the
        ''' handler below drops the reply.
        ''' </summary>
        Public Overloads Sub fensavo_create_internal_activity_selectionAsync(ByVal company_id As String, ByVal company_key As String, ByVal owner As String, ByVal type As String, ByVal value As String, ByVal userState As Object)
            ' The callback delegate is created on first use and cached in a field, so later calls
            ' of this operation on the same client reuse one delegate.
            If (Me.fensavo_create_internal_activity_selectionOperationCompleted Is Nothing) Then
                Me.fensavo_create_internal_activity_selectionOperationCompleted = AddressOf Me.Onfensavo_create_internal_activity_selectionOperationCompleted
            End If
            ' The name string must equal the name of the SOAP-attributed method for this
            ' operation, because the base class looks up that method's serialization metadata by
            ' name. The five values must keep that method's parameter order.
            Me.InvokeAsync("fensavo_create_internal_activity_selection", New Object() {company_id, company_key, owner, type, value}, Me.fensavo_create_internal_activity_selectionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class when the call finishes. It receives an InvokeCompletedEventArgs
        ''' typed as Object and repackages its results, error, cancellation flag and user state into
        ''' the operation's own event arguments.
        ''' </summary>
        Private Sub Onfensavo_create_internal_activity_selectionOperationCompleted(ByVal arg As Object)
            ' Visual Basic stores an event's handlers in a hidden field named after the event plus
            ' Event, and that field is Nothing when no handler is attached. In that case the
            ' reply, including any error, is discarded without notice.
            If (Not (Me.fensavo_create_internal_activity_selectionCompletedEvent) Is Nothing) Then
                ' InvokeAsync supplies completion data as InvokeCompletedEventArgs, which is why
                ' this cast from Object works for calls started above.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is set when the call failed, and Cancelled is set when CancelAsync was
                ' called with this call's userState. Handlers should check both before reading the
                ' result.
                RaiseEvent fensavo_create_internal_activity_selectionCompleted(Me, New fensavo_create_internal_activity_selectionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking request for an action list returned as a DataSet. Document/literal with wrapped
        ''' parameters means the seven arguments are written as child elements of one request
        ''' element named after the operation, in declared order, with each element named after its
        ''' parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_action_list_by_mach"& _ 
            "ine_15_2_161", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activity_action_list_by_machine_15_2_161(ByVal company_id As String, ByVal company_key As String, ByVal show_finished As Boolean, ByVal show_machines As String, ByVal owner As String, ByVal show_types As String, ByVal show_others As Boolean) As System.Data.DataSet
            ' Invoke serializes the array against this method's signature. Adding, removing or
            ' reordering a parameter therefore means changing this array, the Begin array and the
            ' Async array to match. The two Booleans are boxed into the Object array.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_action_list_by_machine_15_2_161", New Object() {company_id, company_key, show_finished, show_machines, owner, show_types, show_others})
            ' The DataSet is rebuilt from the response XML. If the service returns no data set,
            ' CType of Nothing gives Nothing, so callers should test for it before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Sends the same request without blocking. The callback runs when the response is ready,
        ''' and asyncState comes back on the returned IAsyncResult for the caller's own use; neither
        ''' is sent to the service.
        ''' </summary>
        Public Function Beginfensavo_get_internal_activity_action_list_by_machine_15_2_161(ByVal company_id As String, ByVal company_key As String, ByVal show_finished As Boolean, ByVal show_machines As String, ByVal owner As String, ByVal show_types As String, ByVal show_others As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Only the operation name is given here, so the base class reuses the attribute
            ' metadata of the blocking method above instead of needing an attribute on this
            ' method.
            Return Me.BeginInvoke("fensavo_get_internal_activity_action_list_by_machine_15_2_161", New Object() {company_id, company_key, show_finished, show_machines, owner, show_types, show_others}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult from the Begin method above. It waits if the request is still
        ''' running, then returns the data set or rethrows the failure.
        ''' </summary>
        Public Function Endfensavo_get_internal_activity_action_list_by_machine_15_2_161(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with no user state. Use the other overload when several list requests may be
        ''' pending at once and their results must be matched to their requests.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_action_list_by_machine_15_2_161Async(ByVal company_id As String, ByVal company_key As String, ByVal show_finished As Boolean, ByVal show_machines As String, ByVal owner As String, ByVal show_types As String, ByVal show_others As Boolean)
            Me.fensavo_get_internal_activity_action_list_by_machine_15_2_161Async(company_id, company_key, show_finished, show_machines, owner, show_types, show_others, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues the list request and returns immediately. The data set comes back through the
        ''' Completed event for this operation via the cached callback.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_action_list_by_machine_15_2_161Async(ByVal company_id As String, ByVal company_key As String, ByVal show_finished As Boolean, ByVal show_machines As String, ByVal owner As String, ByVal show_types As String, ByVal show_others As Boolean, ByVal userState As Object)
            ' The check keeps a single callback delegate per client instance for this operation,
            ' created the first time any caller uses the Async form.
            If (Me.fensavo_get_internal_activity_action_list_by_machine_15_2_161OperationCompleted Is Nothing) Then
                Me.fensavo_get_internal_activity_action_list_by_machine_15_2_161OperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_action_list_by_machine_15_2_161OperationCompleted
            End If
            ' This argument order duplicates the blocking method's parameter order. The blocking,
            ' Begin and Async copies must be edited together or the request will not match the
            ' signature.
            Me.InvokeAsync("fensavo_get_internal_activity_action_list_by_machine_15_2_161", New Object() {company_id, company_key, show_finished, show_machines, owner, show_types, show_others}, Me.fensavo_get_internal_activity_action_list_by_machine_15_2_161OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the action-list call, reached only through the delegate cached
        ''' above.
        ''' </summary>
        Private Sub Onfensavo_get_internal_activity_action_list_by_machine_15_2_161OperationCompleted(ByVal arg As Object)
            ' With no subscriber, both the returned DataSet and any error from the service are
            ' lost here.
            If (Not (Me.fensavo_get_internal_activity_action_list_by_machine_15_2_161CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is whatever object the caller gave the long Async overload, or Nothing
                ' if the short overload was used.
                RaiseEvent fensavo_get_internal_activity_action_list_by_machine_15_2_161Completed(Me, New fensavo_get_internal_activity_action_list_by_machine_15_2_161CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking request for a production report as a DataSet, selected by a shift range, a date
        ''' range, a scrap reason and an ordering criterion. The client neither parses nor validates
        ''' these strings; they go out unchanged as XML text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_production_report_different_units_1"& _ 
            "5_2_161", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_production_report_different_units_15_2_161(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal strFom_shift As String, ByVal strTom_shift As String, ByVal strOrder_by_criteria As String, ByVal strFrom_date As String, ByVal strTo_date As String, ByVal strScrap_reason As String) As System.Data.DataSet
            ' The nine values follow the parameter order. Because element names come from
            ' parameter names, renaming strFom_shift or strTom_shift here would change the XML the
            ' service receives.
            Dim results() As Object = Me.Invoke("fensavo_report_production_report_different_units_15_2_161", New Object() {company_id, company_key, username, strFom_shift, strTom_shift, strOrder_by_criteria, strFrom_date, strTo_date, strScrap_reason})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start for the same report. Only the first nine values are sent; callback
        ''' and asyncState stay on the client side.
        ''' </summary>
        Public Function Beginfensavo_report_production_report_different_units_15_2_161(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal strFom_shift As String, ByVal strTom_shift As String, ByVal strOrder_by_criteria As String, ByVal strFrom_date As String, ByVal strTo_date As String, ByVal strScrap_reason As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Builds the same nine-element array as the blocking form, so both paths produce
            ' identical requests.
            Return Me.BeginInvoke("fensavo_report_production_report_different_units_15_2_161", New Object() {company_id, company_key, username, strFom_shift, strTom_shift, strOrder_by_criteria, strFrom_date, strTo_date, strScrap_reason}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Expects the IAsyncResult from the Begin method just above, and blocks until that report
        ''' has arrived.
        ''' </summary>
        Public Function Endfensavo_report_production_report_different_units_15_2_161(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as user state. Use the longer overload if two report requests may
        ''' overlap.
        ''' </summary>
        Public Overloads Sub fensavo_report_production_report_different_units_15_2_161Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal strFom_shift As String, ByVal strTom_shift As String, ByVal strOrder_by_criteria As String, ByVal strFrom_date As String, ByVal strTo_date As String, ByVal strScrap_reason As String)
            Me.fensavo_report_production_report_different_units_15_2_161Async(company_id, company_key, username, strFom_shift, strTom_shift, strOrder_by_criteria, strFrom_date, strTo_date, strScrap_reason, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based start of the report request. The result reaches callers only through this
        ''' operation's Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_report_production_report_different_units_15_2_161Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal strFom_shift As String, ByVal strTom_shift As String, ByVal strOrder_by_criteria As String, ByVal strFrom_date As String, ByVal strTo_date As String, ByVal strScrap_reason As String, ByVal userState As Object)
            ' The completion delegate is cached on first use and reused by every later report call
            ' on this client.
            If (Me.fensavo_report_production_report_different_units_15_2_161OperationCompleted Is Nothing) Then
                Me.fensavo_report_production_report_different_units_15_2_161OperationCompleted = AddressOf Me.Onfensavo_report_production_report_different_units_15_2_161OperationCompleted
            End If
            ' Operation name and argument order must match the attributed blocking method, or the
            ' base class cannot serialize the call.
            Me.InvokeAsync("fensavo_report_production_report_different_units_15_2_161", New Object() {company_id, company_key, username, strFom_shift, strTom_shift, strOrder_by_criteria, strFrom_date, strTo_date, strScrap_reason}, Me.fensavo_report_production_report_different_units_15_2_161OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the finished report call's data into the operation-specific event arguments.
        ''' </summary>
        Private Sub Onfensavo_report_production_report_different_units_15_2_161OperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the report and any fault are dropped silently.
            If (Not (Me.fensavo_report_production_report_different_units_15_2_161CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_report_production_report_different_units_15_2_161Completed(Me, New fensavo_report_production_report_different_units_15_2_161CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same nine parameters as the previous report operation but a separate operation name and
        ''' SOAP action, so the service handles them as distinct operations. On the client the two
        ''' differ only in those names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_production_report_different_units_2"& _ 
            "0_0_26", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_production_report_different_units_20_0_26(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal strFom_shift As String, ByVal strTom_shift As String, ByVal strOrder_by_criteria As String, ByVal strFrom_date As String, ByVal strTo_date As String, ByVal strScrap_reason As String) As System.Data.DataSet
            ' For identical inputs this array equals the one sent by the previous report
            ' operation; only the operation name string passed here differs.
            Dim results() As Object = Me.Invoke("fensavo_report_production_report_different_units_20_0_26", New Object() {company_id, company_key, username, strFom_shift, strTom_shift, strOrder_by_criteria, strFrom_date, strTo_date, strScrap_reason})
            ' Returns Nothing when the service sends no data set.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start for this report variant. The callback and asyncState are local
        ''' bookkeeping and are not serialized.
        ''' </summary>
        Public Function Beginfensavo_report_production_report_different_units_20_0_26(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal strFom_shift As String, ByVal strTom_shift As String, ByVal strOrder_by_criteria As String, ByVal strFrom_date As String, ByVal strTo_date As String, ByVal strScrap_reason As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_production_report_different_units_20_0_26", New Object() {company_id, company_key, username, strFom_shift, strTom_shift, strOrder_by_criteria, strFrom_date, strTo_date, strScrap_reason}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes only the IAsyncResult produced by the Begin method above for this variant.
        ''' </summary>
        Public Function Endfensavo_report_production_report_different_units_20_0_26(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Short form that passes Nothing as user state.
        ''' </summary>
        Public Overloads Sub fensavo_report_production_report_different_units_20_0_26Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal strFom_shift As String, ByVal strTom_shift As String, ByVal strOrder_by_criteria As String, ByVal strFrom_date As String, ByVal strTo_date As String, ByVal strScrap_reason As String)
            Me.fensavo_report_production_report_different_units_20_0_26Async(company_id, company_key, username, strFom_shift, strTom_shift, strOrder_by_criteria, strFrom_date, strTo_date, strScrap_reason, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts this report variant on the event-based pattern and returns immediately.
        ''' </summary>
        Public Overloads Sub fensavo_report_production_report_different_units_20_0_26Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal strFom_shift As String, ByVal strTom_shift As String, ByVal strOrder_by_criteria As String, ByVal strFrom_date As String, ByVal strTo_date As String, ByVal strScrap_reason As String, ByVal userState As Object)
            ' One cached delegate per client instance for this variant, separate from the one used
            ' by the previous report operation.
            If (Me.fensavo_report_production_report_different_units_20_0_26OperationCompleted Is Nothing) Then
                Me.fensavo_report_production_report_different_units_20_0_26OperationCompleted = AddressOf Me.Onfensavo_report_production_report_different_units_20_0_26OperationCompleted
            End If
            ' The name string here must match this variant's blocking method, not the previous
            ' report's, or the wrong operation would be called.
            Me.InvokeAsync("fensavo_report_production_report_different_units_20_0_26", New Object() {company_id, company_key, username, strFom_shift, strTom_shift, strOrder_by_criteria, strFrom_date, strTo_date, strScrap_reason}, Me.fensavo_report_production_report_different_units_20_0_26OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_production_report_different_units_20_0_26OperationCompleted(ByVal arg As Object)
            ' No handler attached means the result is discarded.
            If (Not (Me.fensavo_report_production_report_different_units_20_0_26CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_report_production_report_different_units_20_0_26Completed(Me, New fensavo_report_production_report_different_units_20_0_26CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking post of a scrap quantity for a machine that returns the service's String reply.
        ''' The dsAlarms DataSet is serialized whole into the request XML, so its size adds directly
        ''' to the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_receive_scrap_15_2_161", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_receive_scrap_15_2_161(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal scrap_text As String, ByVal employee As String, ByVal dsAlarms As System.Data.DataSet, ByVal bolP_order_block As Boolean, ByVal bolAssign_porder As Boolean) As String
            ' scrap_qty is a Double boxed into the array and written as an XML number.
            ' bolP_order_block and bolAssign_porder are the last two values, in that order.
            Dim results() As Object = Me.Invoke("fensavo_receive_scrap_15_2_161", New Object() {company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty, scrap_text, employee, dsAlarms, bolP_order_block, bolAssign_porder})
            ' The reply is a plain String. A null reply becomes Nothing, not an empty string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking scrap post. The twelve service values come first, and the callback and
        ''' asyncState are not sent.
        ''' </summary>
        Public Function Beginfensavo_receive_scrap_15_2_161(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal scrap_text As String, ByVal employee As String, ByVal dsAlarms As System.Data.DataSet, ByVal bolP_order_block As Boolean, ByVal bolAssign_porder As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_receive_scrap_15_2_161", New Object() {company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty, scrap_text, employee, dsAlarms, bolP_order_block, bolAssign_porder}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the scrap post completes, then returns its String reply or rethrows its
        ''' failure.
        ''' </summary>
        Public Function Endfensavo_receive_scrap_15_2_161(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Short overload that leaves user state as Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_receive_scrap_15_2_161Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal scrap_text As String, ByVal employee As String, ByVal dsAlarms As System.Data.DataSet, ByVal bolP_order_block As Boolean, ByVal bolAssign_porder As Boolean)
            Me.fensavo_receive_scrap_15_2_161Async(company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty, scrap_text, employee, dsAlarms, bolP_order_block, bolAssign_porder, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based scrap post. Since the call returns before the service answers, dsAlarms
        ''' should not be changed until the Completed event fires.
        ''' </summary>
        Public Overloads Sub fensavo_receive_scrap_15_2_161Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal scrap_text As String, ByVal employee As String, ByVal dsAlarms As System.Data.DataSet, ByVal bolP_order_block As Boolean, ByVal bolAssign_porder As Boolean, ByVal userState As Object)
            ' Creates the scrap completion delegate once and keeps it for later calls.
            If (Me.fensavo_receive_scrap_15_2_161OperationCompleted Is Nothing) Then
                Me.fensavo_receive_scrap_15_2_161OperationCompleted = AddressOf Me.Onfensavo_receive_scrap_15_2_161OperationCompleted
            End If
            ' The twelve values must mirror the blocking method's parameter order exactly,
            ' including dsAlarms in tenth place.
            Me.InvokeAsync("fensavo_receive_scrap_15_2_161", New Object() {company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty, scrap_text, employee, dsAlarms, bolP_order_block, bolAssign_porder}, Me.fensavo_receive_scrap_15_2_161OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_receive_scrap_15_2_161OperationCompleted(ByVal arg As Object)
            ' No subscriber means the service's reply string and any error are discarded.
            If (Not (Me.fensavo_receive_scrap_15_2_161CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_receive_scrap_15_2_161Completed(Me, New fensavo_receive_scrap_15_2_161CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking post of a good quantity for a machine, with an employee and a free-text note,
        ''' that returns the service's String reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_receive_good_qty_15_2_161", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_receive_good_qty_15_2_161(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal good_qty As Double, ByVal employee As String, ByVal str_note As String, ByVal bolAssign_p_order As Boolean) As String
            ' There are nine values, and good_qty sits sixth, between card_no and employee, as in
            ' the signature.
            Dim results() As Object = Me.Invoke("fensavo_receive_good_qty_15_2_161", New Object() {company_id, company_key, machine_id, trans_time, card_no, good_qty, employee, str_note, bolAssign_p_order})
            ' A null reply becomes Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the good-quantity post. The reply is collected with the End method
        ''' below.
        ''' </summary>
        Public Function Beginfensavo_receive_good_qty_15_2_161(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal good_qty As Double, ByVal employee As String, ByVal str_note As String, ByVal bolAssign_p_order As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_receive_good_qty_15_2_161", New Object() {company_id, company_key, machine_id, trans_time, card_no, good_qty, employee, str_note, bolAssign_p_order}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be paired with the IAsyncResult from the Begin method above.
        ''' </summary>
        Public Function Endfensavo_receive_good_qty_15_2_161(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as user state.
        ''' </summary>
        Public Overloads Sub fensavo_receive_good_qty_15_2_161Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal good_qty As Double, ByVal employee As String, ByVal str_note As String, ByVal bolAssign_p_order As Boolean)
            Me.fensavo_receive_good_qty_15_2_161Async(company_id, company_key, machine_id, trans_time, card_no, good_qty, employee, str_note, bolAssign_p_order, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based good-quantity post. The string reply arrives through this operation's
        ''' Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_receive_good_qty_15_2_161Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal good_qty As Double, ByVal employee As String, ByVal str_note As String, ByVal bolAssign_p_order As Boolean, ByVal userState As Object)
            ' Lazily builds and caches the completion delegate for this operation.
            If (Me.fensavo_receive_good_qty_15_2_161OperationCompleted Is Nothing) Then
                Me.fensavo_receive_good_qty_15_2_161OperationCompleted = AddressOf Me.Onfensavo_receive_good_qty_15_2_161OperationCompleted
            End If
            ' The order of these nine values must track the blocking method's signature.
            Me.InvokeAsync("fensavo_receive_good_qty_15_2_161", New Object() {company_id, company_key, machine_id, trans_time, card_no, good_qty, employee, str_note, bolAssign_p_order}, Me.fensavo_receive_good_qty_15_2_161OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_receive_good_qty_15_2_161OperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.fensavo_receive_good_qty_15_2_161CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_receive_good_qty_15_2_161Completed(Me, New fensavo_receive_good_qty_15_2_161CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Extends the previous good-quantity request with three trailing strings, ManufactOrderNo,
        ''' ManufactRow and ManufactOrderLineNo. The first nine arguments keep the same order, so a
        ''' caller can switch by appending three values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_receive_good_qty_16_1_81", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_receive_good_qty_16_1_81(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal good_qty As Double, ByVal employee As String, ByVal str_note As String, ByVal bolAssign_p_order As Boolean, ByVal ManufactOrderNo As String, ByVal ManufactRow As String, ByVal ManufactOrderLineNo As String) As String
            ' Nine shared values plus three order fields give a twelve-element array, which must
            ' line up with the twelve parameters.
            Dim results() As Object = Me.Invoke("fensavo_receive_good_qty_16_1_81", New Object() {company_id, company_key, machine_id, trans_time, card_no, good_qty, employee, str_note, bolAssign_p_order, ManufactOrderNo, ManufactRow, ManufactOrderLineNo})
            ' The String reply is unwrapped exactly as in the shorter variant.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking form. Only the twelve request values are serialized.
        ''' </summary>
        Public Function Beginfensavo_receive_good_qty_16_1_81(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal good_qty As Double, ByVal employee As String, ByVal str_note As String, ByVal bolAssign_p_order As Boolean, ByVal ManufactOrderNo As String, ByVal ManufactRow As String, ByVal ManufactOrderLineNo As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_receive_good_qty_16_1_81", New Object() {company_id, company_key, machine_id, trans_time, card_no, good_qty, employee, str_note, bolAssign_p_order, ManufactOrderNo, ManufactRow, ManufactOrderLineNo}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Accepts only the IAsyncResult returned by the Begin method just above.
        ''' </summary>
        Public Function Endfensavo_receive_good_qty_16_1_81(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Short overload with no user state.
        ''' </summary>
        Public Overloads Sub fensavo_receive_good_qty_16_1_81Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal good_qty As Double, ByVal employee As String, ByVal str_note As String, ByVal bolAssign_p_order As Boolean, ByVal ManufactOrderNo As String, ByVal ManufactRow As String, ByVal ManufactOrderLineNo As String)
            Me.fensavo_receive_good_qty_16_1_81Async(company_id, company_key, machine_id, trans_time, card_no, good_qty, employee, str_note, bolAssign_p_order, ManufactOrderNo, ManufactRow, ManufactOrderLineNo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based start. The three order fields travel after bolAssign_p_order, as in the
        ''' blocking form.
        ''' </summary>
        Public Overloads Sub fensavo_receive_good_qty_16_1_81Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal good_qty As Double, ByVal employee As String, ByVal str_note As String, ByVal bolAssign_p_order As Boolean, ByVal ManufactOrderNo As String, ByVal ManufactRow As String, ByVal ManufactOrderLineNo As String, ByVal userState As Object)
            ' This variant keeps its own cached delegate, separate from the nine-argument
            ' variant's.
            If (Me.fensavo_receive_good_qty_16_1_81OperationCompleted Is Nothing) Then
                Me.fensavo_receive_good_qty_16_1_81OperationCompleted = AddressOf Me.Onfensavo_receive_good_qty_16_1_81OperationCompleted
            End If
            ' The name string selects this twelve-argument operation, and the array must match its
            ' signature.
            Me.InvokeAsync("fensavo_receive_good_qty_16_1_81", New Object() {company_id, company_key, machine_id, trans_time, card_no, good_qty, employee, str_note, bolAssign_p_order, ManufactOrderNo, ManufactRow, ManufactOrderLineNo}, Me.fensavo_receive_good_qty_16_1_81OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_receive_good_qty_16_1_81OperationCompleted(ByVal arg As Object)
            ' With no handler, the reply and any error are discarded.
            If (Not (Me.fensavo_receive_good_qty_16_1_81CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_receive_good_qty_16_1_81Completed(Me, New fensavo_receive_good_qty_16_1_81CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds strWarehous_location as a thirteenth argument after the three order fields of the
        ''' twelve-argument variant. The parameter's spelling becomes the element name in the
        ''' request, so it cannot be changed here alone.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_receive_good_qty_16_1_112", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_receive_good_qty_16_1_112(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal good_qty As Double, ByVal employee As String, ByVal str_note As String, ByVal bolAssign_p_order As Boolean, ByVal ManufactOrderNo As String, ByVal ManufactRow As String, ByVal ManufactOrderLineNo As String, ByVal strWarehous_location As String) As String
            ' Thirteen values in declared order, with the warehouse location last.
            Dim results() As Object = Me.Invoke("fensavo_receive_good_qty_16_1_112", New Object() {company_id, company_key, machine_id, trans_time, card_no, good_qty, employee, str_note, bolAssign_p_order, ManufactOrderNo, ManufactRow, ManufactOrderLineNo, strWarehous_location})
            ' A null reply becomes Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of the thirteen-argument post.
        ''' </summary>
        Public Function Beginfensavo_receive_good_qty_16_1_112(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal good_qty As Double, ByVal employee As String, ByVal str_note As String, ByVal bolAssign_p_order As Boolean, ByVal ManufactOrderNo As String, ByVal ManufactRow As String, ByVal ManufactOrderLineNo As String, ByVal strWarehous_location As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_receive_good_qty_16_1_112", New Object() {company_id, company_key, machine_id, trans_time, card_no, good_qty, employee, str_note, bolAssign_p_order, ManufactOrderNo, ManufactRow, ManufactOrderLineNo, strWarehous_location}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from the Begin method above.
        ''' </summary>
        Public Function Endfensavo_receive_good_qty_16_1_112(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as user state.
        ''' </summary>
        Public Overloads Sub fensavo_receive_good_qty_16_1_112Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal good_qty As Double, ByVal employee As String, ByVal str_note As String, ByVal bolAssign_p_order As Boolean, ByVal ManufactOrderNo As String, ByVal ManufactRow As String, ByVal ManufactOrderLineNo As String, ByVal strWarehous_location As String)
            Me.fensavo_receive_good_qty_16_1_112Async(company_id, company_key, machine_id, trans_time, card_no, good_qty, employee, str_note, bolAssign_p_order, ManufactOrderNo, ManufactRow, ManufactOrderLineNo, strWarehous_location, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based start of the thirteen-argument post.
        ''' </summary>
        Public Overloads Sub fensavo_receive_good_qty_16_1_112Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal good_qty As Double, ByVal employee As String, ByVal str_note As String, ByVal bolAssign_p_order As Boolean, ByVal ManufactOrderNo As String, ByVal ManufactRow As String, ByVal ManufactOrderLineNo As String, ByVal strWarehous_location As String, ByVal userState As Object)
            ' Delegate creation happens once per client instance for this variant.
            If (Me.fensavo_receive_good_qty_16_1_112OperationCompleted Is Nothing) Then
                Me.fensavo_receive_good_qty_16_1_112OperationCompleted = AddressOf Me.Onfensavo_receive_good_qty_16_1_112OperationCompleted
            End If
            ' Keep this array in step with the blocking method when parameters change.
            Me.InvokeAsync("fensavo_receive_good_qty_16_1_112", New Object() {company_id, company_key, machine_id, trans_time, card_no, good_qty, employee, str_note, bolAssign_p_order, ManufactOrderNo, ManufactRow, ManufactOrderLineNo, strWarehous_location}, Me.fensavo_receive_good_qty_16_1_112OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_receive_good_qty_16_1_112OperationCompleted(ByVal arg As Object)
            ' No subscriber means the result is lost.
            If (Not (Me.fensavo_receive_good_qty_16_1_112CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_receive_good_qty_16_1_112Completed(Me, New fensavo_receive_good_qty_16_1_112CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking request that sends only company_id and company_key and returns a DataSet. Any
        ''' work order number in it comes from the service, because the client computes nothing
        ''' itself.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_unique_work_order_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_unique_work_order_no(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' A two-element array matching the two parameters.
            Dim results() As Object = Me.Invoke("fensavo_get_unique_work_order_no", New Object() {company_id, company_key})
            ' Gives Nothing if the service returns no data set.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking form. The callback runs once the data set is ready.
        ''' </summary>
        Public Function Beginfensavo_get_unique_work_order_no(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_unique_work_order_no", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult from the Begin method above and returns the data set or rethrows
        ''' the failure.
        ''' </summary>
        Public Function Endfensavo_get_unique_work_order_no(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Short overload that forwards with Nothing as userState to the overload taking a user
        ''' state, which starts the call through the base class.
        ''' </summary>
        Public Overloads Sub fensavo_get_unique_work_order_noAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_unique_work_order_noAsync(company_id, company_key, Nothing)
        End Sub
        
    End Class
    
End Namespace
