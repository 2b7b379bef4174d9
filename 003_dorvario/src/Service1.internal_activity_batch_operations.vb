' Client methods that call a remote SOAP web service through the SoapHttpClientProtocol base
' class. The remote operations check a status, update a work-order quantity, update action-list
' statuses, read activity, checklist and batch data as DataSets, and delete a batch. Each
' operation can be called four ways: a blocking call through Invoke, a Begin/End pair for the
' IAsyncResult pattern, and two Async overloads that report back through a Completed event. All
' four pass the same operation name and the same positional argument array to the base class, and
' the reply comes back as an Object array whose first slot is the return value. The Async form
' creates one completion delegate per operation on first use and raises that operation's event
' only when a handler is attached.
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
        ''' The first attribute argument becomes the SOAPAction header. Wrapped style puts the
        ''' parameters, in declaration order, as child elements of one element named after the
        ''' operation in the request namespace. Literal use means the XML follows the schema
        ''' directly, with no SOAP-encoding type attributes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_sf148_status", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_check_sf148_status(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strCard_no As String) As Boolean
            ' The name string must match this method's own name, because the base class finds the
            ' method's attribute and parameter metadata by that name. company_id and company_key
            ' lead every argument array in this class. A SOAP fault is thrown here as a
            ' SoapException, and a transport failure as a WebException.
            Dim results() As Object = Me.Invoke("fensavo_check_sf148_status", New Object() {company_id, company_key, strMachine_id, strCard_no})
            ' If the reply carries no return element, CType(Nothing, Boolean) yields False, so an
            ' absent value and a negative answer both read as False to the caller.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Returns as soon as the request is started. The callback may run on a thread-pool thread,
        ''' not the caller's thread. asyncState comes back as the AsyncState of the returned
        ''' IAsyncResult.
        ''' </summary>
        Public Function Beginfensavo_check_sf148_status(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strCard_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_check_sf148_status", New Object() {company_id, company_key, strMachine_id, strCard_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult from the matching Begin call and blocks until the reply is in if
        ''' it has not yet arrived. A fault or transport error raised during the call surfaces here,
        ''' not from Begin.
        ''' </summary>
        Public Function Endfensavo_check_sf148_status(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so a Completed handler sees UserState as Nothing and cannot
        ''' tell concurrent calls of this operation apart.
        ''' </summary>
        Public Overloads Sub fensavo_check_sf148_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strCard_no As String)
            Me.fensavo_check_sf148_statusAsync(company_id, company_key, strMachine_id, strCard_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_check_sf148_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strCard_no As String, ByVal userState As Object)
            ' The delegate is created once and then reused by every later Async call of this
            ' operation. Sharing it is harmless because it carries no per-call data; per-call data
            ' travels in userState.
            If (Me.fensavo_check_sf148_statusOperationCompleted Is Nothing) Then
                Me.fensavo_check_sf148_statusOperationCompleted = AddressOf Me.Onfensavo_check_sf148_statusOperationCompleted
            End If
            ' InvokeAsync returns at once. The base class captures the current synchronization
            ' context, so in a Windows Forms or WPF app the completion delegate runs back on the
            ' calling UI thread. The same userState value is what CancelAsync on the base class
            ' takes to cancel this call.
            Me.InvokeAsync("fensavo_check_sf148_status", New Object() {company_id, company_key, strMachine_id, strCard_no}, Me.fensavo_check_sf148_statusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' arg is typed Object to fit the callback signature that InvokeAsync expects. It is cast
        ''' back to InvokeCompletedEventArgs before use.
        ''' </summary>
        Private Sub Onfensavo_check_sf148_statusOperationCompleted(ByVal arg As Object)
            ' Reads the event's backing field, which Visual Basic names after the event with an
            ' Event suffix. With no subscriber the outcome is dropped, including any error it
            ' holds.
            If (Not (Me.fensavo_check_sf148_statusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is handed to the event args along with Error, Cancelled
                ' and UserState. Reading the Boolean is left to the args class.
                RaiseEvent fensavo_check_sf148_statusCompleted(Me, New fensavo_check_sf148_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The two string pieces joined with &amp; form one compile-time constant. The joined
        ''' action must match the remote name exactly, so an edit must not add a space at the join.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_running_work_order_planned_quant" & _ 
            "ity", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_running_work_order_planned_quantity(ByVal company_id As String, ByVal company_key As String, ByVal work_order_record_no As Integer, ByVal new_work_order_qty As Integer) As Boolean
            ' Example: record 17 with quantity 250 sends {company_id, company_key, 17, 250} as two
            ' integer elements in that order. Both values are Integer, so swapping them compiles
            ' cleanly and updates the wrong thing.
            Dim results() As Object = Me.Invoke("fensavo_update_running_work_order_planned_quantity", New Object() {company_id, company_key, work_order_record_no, new_work_order_qty})
            ' No local check is made on the quantity, zero or negative included. The Boolean reply
            ' is the only feedback on whether the update took effect.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The two Integer arguments are boxed into the array when Begin runs. Changes the caller
        ''' later makes to its own variables do not alter the request.
        ''' </summary>
        Public Function Beginfensavo_update_running_work_order_planned_quantity(ByVal company_id As String, ByVal company_key As String, ByVal work_order_record_no As Integer, ByVal new_work_order_qty As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_running_work_order_planned_quantity", New Object() {company_id, company_key, work_order_record_no, new_work_order_qty}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wrap this call, not Begin, in handling for service faults, since EndInvoke rethrows the
        ''' failure of the remote call.
        ''' </summary>
        Public Function Endfensavo_update_running_work_order_planned_quantity(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Shorthand for the userState overload with Nothing. Use the other overload when several
        ''' quantity updates may be pending at once and the handler must match replies to records.
        ''' </summary>
        Public Overloads Sub fensavo_update_running_work_order_planned_quantityAsync(ByVal company_id As String, ByVal company_key As String, ByVal work_order_record_no As Integer, ByVal new_work_order_qty As Integer)
            Me.fensavo_update_running_work_order_planned_quantityAsync(company_id, company_key, work_order_record_no, new_work_order_qty, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_running_work_order_planned_quantityAsync(ByVal company_id As String, ByVal company_key As String, ByVal work_order_record_no As Integer, ByVal new_work_order_qty As Integer, ByVal userState As Object)
            ' Each operation keeps its own cached delegate field, so a completion of this
            ' operation never reaches another operation's handler.
            If (Me.fensavo_update_running_work_order_planned_quantityOperationCompleted Is Nothing) Then
                Me.fensavo_update_running_work_order_planned_quantityOperationCompleted = AddressOf Me.Onfensavo_update_running_work_order_planned_quantityOperationCompleted
            End If
            ' The Completed event for this call is raised once, after the Boolean reply has been
            ' deserialized into the results array.
            Me.InvokeAsync("fensavo_update_running_work_order_planned_quantity", New Object() {company_id, company_key, work_order_record_no, new_work_order_qty}, Me.fensavo_update_running_work_order_planned_quantityOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_running_work_order_planned_quantityOperationCompleted(ByVal arg As Object)
            ' The subscriber check runs at completion, not at start. A handler attached after the
            ' call began still receives the result.
            If (Not (Me.fensavo_update_running_work_order_planned_quantityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Cancelled flag is forwarded, so a handler can tell a call stopped through
                ' CancelAsync from one that finished.
                RaiseEvent fensavo_update_running_work_order_planned_quantityCompleted(Me, New fensavo_update_running_work_order_planned_quantityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The digits in the operation name are part of the remote name and must be sent unchanged.
        ''' This operation and the next differ only in that suffix and in the type of finished_date.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_internal_activity_action_list_stat" & _ 
            "us_15_2_159", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_internal_activity_action_list_status_15_2_159(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal who As String, ByVal finished_date As Date, ByVal status As Integer) As String
            ' finished_date is a Date, so the serializer writes it as xsd:dateTime text. Its Kind
            ' decides whether a UTC marker, a local offset or no offset is written, so the same
            ' clock time can reach the server differently.
            Dim results() As Object = Me.Invoke("fensavo_update_internal_activity_action_list_status_15_2_159", New Object() {company_id, company_key, record_no, who, finished_date, status})
            ' The reply is a String: Nothing when the return element is absent, and an empty
            ' string when the element is present but empty.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same argument order as the blocking call, with the callback and asyncState appended
        ''' after the six service parameters.
        ''' </summary>
        Public Function Beginfensavo_update_internal_activity_action_list_status_15_2_159(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal who As String, ByVal finished_date As Date, ByVal status As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_internal_activity_action_list_status_15_2_159", New Object() {company_id, company_key, record_no, who, finished_date, status}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Converts the first result slot to String. A missing reply gives Nothing rather than an
        ''' exception.
        ''' </summary>
        Public Function Endfensavo_update_internal_activity_action_list_status_15_2_159(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Calls the seven-argument overload with Nothing for userState, keeping the delegate setup
        ''' in one place.
        ''' </summary>
        Public Overloads Sub fensavo_update_internal_activity_action_list_status_15_2_159Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal who As String, ByVal finished_date As Date, ByVal status As Integer)
            Me.fensavo_update_internal_activity_action_list_status_15_2_159Async(company_id, company_key, record_no, who, finished_date, status, Nothing)
        End Sub
        
        ''' <summary>
        ''' Setting up the delegate before InvokeAsync is required, because InvokeAsync is handed
        ''' whatever the field holds at that moment.
        ''' </summary>
        Public Overloads Sub fensavo_update_internal_activity_action_list_status_15_2_159Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal who As String, ByVal finished_date As Date, ByVal status As Integer, ByVal userState As Object)
            If (Me.fensavo_update_internal_activity_action_list_status_15_2_159OperationCompleted Is Nothing) Then
                Me.fensavo_update_internal_activity_action_list_status_15_2_159OperationCompleted = AddressOf Me.Onfensavo_update_internal_activity_action_list_status_15_2_159OperationCompleted
            End If
            ' The Date argument is boxed here with its Kind, so the xsd:dateTime text depends on
            ' the value as it stood at this call.
            Me.InvokeAsync("fensavo_update_internal_activity_action_list_status_15_2_159", New Object() {company_id, company_key, record_no, who, finished_date, status}, Me.fensavo_update_internal_activity_action_list_status_15_2_159OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs through the synchronization context captured at InvokeAsync, so a UI handler for
        ''' this event may touch controls directly.
        ''' </summary>
        Private Sub Onfensavo_update_internal_activity_action_list_status_15_2_159OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_internal_activity_action_list_status_15_2_159CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is forwarded rather than thrown, so a failed status update reaches a
                ' handler as args with Error set, not as an exception at the call site.
                RaiseEvent fensavo_update_internal_activity_action_list_status_15_2_159Completed(Me, New fensavo_update_internal_activity_action_list_status_15_2_159CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wrapped, literal binding as the other operations. Only the action string and the
        ''' element names derived from it differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_internal_activity_action_list_stat" & _ 
            "us_21_8_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_internal_activity_action_list_status_21_8_0(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal who As String, ByVal finished_date As String, ByVal status As Integer) As String
            ' finished_date is a String here and is sent as given, with no parsing or formatting,
            ' so the text the server expects is entirely the caller's job.
            Dim results() As Object = Me.Invoke("fensavo_update_internal_activity_action_list_status_21_8_0", New Object() {company_id, company_key, record_no, who, finished_date, status})
            ' Same String reply rules as the Date variant: Nothing for an absent element, empty
            ' for an empty one.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Both date text and status go into the array in declaration order. Moving finished_date
        ''' after status would change the element order on the wire.
        ''' </summary>
        Public Function Beginfensavo_update_internal_activity_action_list_status_21_8_0(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal who As String, ByVal finished_date As String, ByVal status As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_internal_activity_action_list_status_21_8_0", New Object() {company_id, company_key, record_no, who, finished_date, status}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Service faults from this variant surface here just as they do from the blocking call.
        ''' </summary>
        Public Function Endfensavo_update_internal_activity_action_list_status_21_8_0(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Shorthand overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_update_internal_activity_action_list_status_21_8_0Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal who As String, ByVal finished_date As String, ByVal status As Integer)
            Me.fensavo_update_internal_activity_action_list_status_21_8_0Async(company_id, company_key, record_no, who, finished_date, status, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own delegate field, separate from the Date variant, so each variant's
        ''' completions reach only its own event.
        ''' </summary>
        Public Overloads Sub fensavo_update_internal_activity_action_list_status_21_8_0Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal who As String, ByVal finished_date As String, ByVal status As Integer, ByVal userState As Object)
            If (Me.fensavo_update_internal_activity_action_list_status_21_8_0OperationCompleted Is Nothing) Then
                Me.fensavo_update_internal_activity_action_list_status_21_8_0OperationCompleted = AddressOf Me.Onfensavo_update_internal_activity_action_list_status_21_8_0OperationCompleted
            End If
            ' Shares no state with the Date variant's async call. Both may be in flight at once.
            Me.InvokeAsync("fensavo_update_internal_activity_action_list_status_21_8_0", New Object() {company_id, company_key, record_no, who, finished_date, status}, Me.fensavo_update_internal_activity_action_list_status_21_8_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Fires only this variant's Completed event. Handlers attached to the Date variant's event
        ''' are not called.
        ''' </summary>
        Private Sub Onfensavo_update_internal_activity_action_list_status_21_8_0OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_internal_activity_action_list_status_21_8_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_internal_activity_action_list_status_21_8_0Completed(Me, New fensavo_update_internal_activity_action_list_status_21_8_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The reply type is a DataSet, so the response carries an XML schema plus data that the
        ''' serializer rebuilds into DataSet tables.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_sf0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activity_sf0(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal type As String) As System.Data.DataSet
            ' start_date, stop_date and type are plain strings passed through untouched. The proxy
            ' checks neither the range nor the format, including start after stop.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_sf0", New Object() {company_id, company_key, start_date, stop_date, type})
            ' Each call yields a freshly deserialized DataSet, so edits to it stay local until
            ' sent back through another operation.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin for the date-range query. The DataSet is built only when End is called.
        ''' </summary>
        Public Function Beginfensavo_get_internal_activity_sf0(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal type As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_internal_activity_sf0", New Object() {company_id, company_key, start_date, stop_date, type}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke deserializes the DataSet. A large result costs time on the thread that calls
        ''' End, not on the callback thread, unless End is called from the callback.
        ''' </summary>
        Public Function Endfensavo_get_internal_activity_sf0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_sf0Async(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal type As String)
            Me.fensavo_get_internal_activity_sf0Async(company_id, company_key, start_date, stop_date, type, Nothing)
        End Sub
        
        ''' <summary>
        ''' Requests with different date ranges can run at once. Pass distinct userState values to
        ''' tell their replies apart in the handler.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_sf0Async(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal type As String, ByVal userState As Object)
            If (Me.fensavo_get_internal_activity_sf0OperationCompleted Is Nothing) Then
                Me.fensavo_get_internal_activity_sf0OperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_sf0OperationCompleted
            End If
            ' The five strings go in the order company_id, company_key, start_date, stop_date,
            ' type.
            Me.InvokeAsync("fensavo_get_internal_activity_sf0", New Object() {company_id, company_key, start_date, stop_date, type}, Me.fensavo_get_internal_activity_sf0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the raw Results array. The DataSet is taken out of slot 0 by the event args
        ''' class.
        ''' </summary>
        Private Sub Onfensavo_get_internal_activity_sf0OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_internal_activity_sf0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_internal_activity_sf0Completed(Me, New fensavo_get_internal_activity_sf0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Seven string parameters, all in the request namespace as sibling elements inside the
        ''' wrapper.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_manual_internal_activities_15_2_160", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_manual_internal_activities_15_2_160(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal op_number As String, ByVal part_no As String, ByVal tool_id As String, ByVal type As String) As System.Data.DataSet
            ' Example: machine "M1", operation "10", part "P5", tool "T2", type "A" fill array
            ' slots 2 to 6 in that order. All seven are String, so a swapped pair compiles and
            ' sends mismatched filters without any error.
            Dim results() As Object = Me.Invoke("fensavo_get_manual_internal_activities_15_2_160", New Object() {company_id, company_key, machine_id, op_number, part_no, tool_id, type})
            ' The DataSet comes back as the serializer rebuilt it. Table and column names are
            ' whatever the service's schema declares.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same seven strings as the blocking form, followed by callback and asyncState.
        ''' </summary>
        Public Function Beginfensavo_get_manual_internal_activities_15_2_160(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal op_number As String, ByVal part_no As String, ByVal tool_id As String, ByVal type As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_manual_internal_activities_15_2_160", New Object() {company_id, company_key, machine_id, op_number, part_no, tool_id, type}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Converts slot 0 to DataSet. Nothing if the service returned no content element.
        ''' </summary>
        Public Function Endfensavo_get_manual_internal_activities_15_2_160(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_manual_internal_activities_15_2_160Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal op_number As String, ByVal part_no As String, ByVal tool_id As String, ByVal type As String)
            Me.fensavo_get_manual_internal_activities_15_2_160Async(company_id, company_key, machine_id, op_number, part_no, tool_id, type, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the delegate for this operation on first Async use only.
        ''' </summary>
        Public Overloads Sub fensavo_get_manual_internal_activities_15_2_160Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal op_number As String, ByVal part_no As String, ByVal tool_id As String, ByVal type As String, ByVal userState As Object)
            If (Me.fensavo_get_manual_internal_activities_15_2_160OperationCompleted Is Nothing) Then
                Me.fensavo_get_manual_internal_activities_15_2_160OperationCompleted = AddressOf Me.Onfensavo_get_manual_internal_activities_15_2_160OperationCompleted
            End If
            ' The argument array is built fresh on each call, so concurrent calls do not share
            ' parameter storage.
            Me.InvokeAsync("fensavo_get_manual_internal_activities_15_2_160", New Object() {company_id, company_key, machine_id, op_number, part_no, tool_id, type}, Me.fensavo_get_manual_internal_activities_15_2_160OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises only when a handler is attached. Otherwise the DataSet is discarded.
        ''' </summary>
        Private Sub Onfensavo_get_manual_internal_activities_15_2_160OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_manual_internal_activities_15_2_160CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_manual_internal_activities_15_2_160Completed(Me, New fensavo_get_manual_internal_activities_15_2_160CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a single Integer batch link besides the credentials.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activities_in_batch", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activities_in_batch(ByVal company_id As String, ByVal company_key As String, ByVal batch_record_link As Integer) As System.Data.DataSet
            ' Example: batch link 42 sends {company_id, company_key, 42}. The checklist query
            ' below takes the same link and sends the same shape of request.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activities_in_batch", New Object() {company_id, company_key, batch_record_link})
            ' The activities come back as their own DataSet. They are not merged with the
            ' checklist DataSet from the companion call.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin for the batch activity query. Pairs with the End method that follows.
        ''' </summary>
        Public Function Beginfensavo_get_internal_activities_in_batch(ByVal company_id As String, ByVal company_key As String, ByVal batch_record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_internal_activities_in_batch", New Object() {company_id, company_key, batch_record_link}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reading both activities and checklists for one batch needs two round trips. Issuing both
        ''' Begin calls before either End lets them overlap.
        ''' </summary>
        Public Function Endfensavo_get_internal_activities_in_batch(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activities_in_batchAsync(ByVal company_id As String, ByVal company_key As String, ByVal batch_record_link As Integer)
            Me.fensavo_get_internal_activities_in_batchAsync(company_id, company_key, batch_record_link, Nothing)
        End Sub
        
        ''' <summary>
        ''' Keeps a delegate separate from the checklist query's, so the two events stay distinct
        ''' even for the same batch link.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activities_in_batchAsync(ByVal company_id As String, ByVal company_key As String, ByVal batch_record_link As Integer, ByVal userState As Object)
            If (Me.fensavo_get_internal_activities_in_batchOperationCompleted Is Nothing) Then
                Me.fensavo_get_internal_activities_in_batchOperationCompleted = AddressOf Me.Onfensavo_get_internal_activities_in_batchOperationCompleted
            End If
            ' The Integer link is boxed into the array here.
            Me.InvokeAsync("fensavo_get_internal_activities_in_batch", New Object() {company_id, company_key, batch_record_link}, Me.fensavo_get_internal_activities_in_batchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the completion data unchanged to this operation's event.
        ''' </summary>
        Private Sub Onfensavo_get_internal_activities_in_batchOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_internal_activities_in_batchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_internal_activities_in_batchCompleted(Me, New fensavo_get_internal_activities_in_batchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wrapped, literal binding. The action string is split over two lines with &amp; and
        ''' must join exactly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_checklists_in_batc" & _ 
            "h", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activity_checklists_in_batch(ByVal company_id As String, ByVal company_key As String, ByVal batch_record_link As Integer) As System.Data.DataSet
            ' Same argument layout as the batch activity query. The result is an independent
            ' DataSet, and relating it to the activity rows is left to the caller.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_checklists_in_batch", New Object() {company_id, company_key, batch_record_link})
            ' Nothing here if the service sends back no DataSet element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin for the checklist query. The reply is read through the End method below.
        ''' </summary>
        Public Function Beginfensavo_get_internal_activity_checklists_in_batch(ByVal company_id As String, ByVal company_key As String, ByVal batch_record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_internal_activity_checklists_in_batch", New Object() {company_id, company_key, batch_record_link}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any failure of the checklist call. A failure does not affect a separately
        ''' started activity query.
        ''' </summary>
        Public Function Endfensavo_get_internal_activity_checklists_in_batch(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_checklists_in_batchAsync(ByVal company_id As String, ByVal company_key As String, ByVal batch_record_link As Integer)
            Me.fensavo_get_internal_activity_checklists_in_batchAsync(company_id, company_key, batch_record_link, Nothing)
        End Sub
        
        ''' <summary>
        ''' Sets the cached delegate only on the first call, then hands it with userState to
        ''' InvokeAsync.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_checklists_in_batchAsync(ByVal company_id As String, ByVal company_key As String, ByVal batch_record_link As Integer, ByVal userState As Object)
            If (Me.fensavo_get_internal_activity_checklists_in_batchOperationCompleted Is Nothing) Then
                Me.fensavo_get_internal_activity_checklists_in_batchOperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_checklists_in_batchOperationCompleted
            End If
            ' Three-element argument array in the order the parameters are declared.
            Me.InvokeAsync("fensavo_get_internal_activity_checklists_in_batch", New Object() {company_id, company_key, batch_record_link}, Me.fensavo_get_internal_activity_checklists_in_batchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The handler receives the checklist DataSet through the event args, not as a return
        ''' value.
        ''' </summary>
        Private Sub Onfensavo_get_internal_activity_checklists_in_batchOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_internal_activity_checklists_in_batchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_internal_activity_checklists_in_batchCompleted(Me, New fensavo_get_internal_activity_checklists_in_batchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes one string, strTo, besides the credentials, and returns batch data as a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_batch_info_Pyramid", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_batch_info_Pyramid(ByVal company_id As String, ByVal company_key As String, ByVal strTo As String) As System.Data.DataSet
            ' strTo is sent exactly as given. No trimming or validation happens in the proxy.
            Dim results() As Object = Me.Invoke("fensavo_get_batch_info_Pyramid", New Object() {company_id, company_key, strTo})
            ' A fresh DataSet is built from each reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin for the batch info lookup.
        ''' </summary>
        Public Function Beginfensavo_get_batch_info_Pyramid(ByVal company_id As String, ByVal company_key As String, ByVal strTo As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_batch_info_Pyramid", New Object() {company_id, company_key, strTo}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the lookup and converts slot 0 to DataSet. Errors from the call are thrown here.
        ''' </summary>
        Public Function Endfensavo_get_batch_info_Pyramid(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_batch_info_PyramidAsync(ByVal company_id As String, ByVal company_key As String, ByVal strTo As String)
            Me.fensavo_get_batch_info_PyramidAsync(company_id, company_key, strTo, Nothing)
        End Sub
        
        ''' <summary>
        ''' First Async use creates the completion delegate for this operation.
        ''' </summary>
        Public Overloads Sub fensavo_get_batch_info_PyramidAsync(ByVal company_id As String, ByVal company_key As String, ByVal strTo As String, ByVal userState As Object)
            If (Me.fensavo_get_batch_info_PyramidOperationCompleted Is Nothing) Then
                Me.fensavo_get_batch_info_PyramidOperationCompleted = AddressOf Me.Onfensavo_get_batch_info_PyramidOperationCompleted
            End If
            ' Starts the request and returns at once. The event reports the outcome later.
            Me.InvokeAsync("fensavo_get_batch_info_Pyramid", New Object() {company_id, company_key, strTo}, Me.fensavo_get_batch_info_PyramidOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Without a subscriber the returned DataSet is dropped.
        ''' </summary>
        Private Sub Onfensavo_get_batch_info_PyramidOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_batch_info_PyramidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_batch_info_PyramidCompleted(Me, New fensavo_get_batch_info_PyramidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Deletes by a single Integer record number and returns a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_delete_internal_activity_batch", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_internal_activity_batch(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
            ' Example: record 17 sends {company_id, company_key, 17}. The call goes straight out
            ' with no local confirmation or check of the number.
            Dim results() As Object = Me.Invoke("fensavo_delete_internal_activity_batch", New Object() {company_id, company_key, record_no})
            ' As with the other Boolean replies, a missing return element converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin for the delete. The request is already sent by the time this returns, so dropping
        ''' the IAsyncResult does not stop the deletion.
        ''' </summary>
        Public Function Beginfensavo_delete_internal_activity_batch(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_delete_internal_activity_batch", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the service's Boolean for the delete, or throws its fault.
        ''' </summary>
        Public Function Endfensavo_delete_internal_activity_batch(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Shorthand overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_delete_internal_activity_batchAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            Me.fensavo_delete_internal_activity_batchAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Pass a userState identifying the record when several deletes run at once, so the handler
        ''' can tell which one finished.
        ''' </summary>
        Public Overloads Sub fensavo_delete_internal_activity_batchAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_delete_internal_activity_batchOperationCompleted Is Nothing) Then
                Me.fensavo_delete_internal_activity_batchOperationCompleted = AddressOf Me.Onfensavo_delete_internal_activity_batchOperationCompleted
            End If
            ' Arguments are boxed into a new array, so record_no is fixed at this call.
            Me.InvokeAsync("fensavo_delete_internal_activity_batch", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_internal_activity_batchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises this operation's event with Results, Error, Cancelled and UserState forwarded
        ''' unchanged.
        ''' </summary>
        Private Sub Onfensavo_delete_internal_activity_batchOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_delete_internal_activity_batchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_delete_internal_activity_batchCompleted(Me, New fensavo_delete_internal_activity_batchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
