' Client-side SOAP calls for five internal activity follow-up report operations and one material
' list operation, each returning a DataSet from the remote service. Every operation can be called
' in the blocking style, in the Begin/End style, and most also have event-based Async overloads,
' all built on the inherited SoapHttpClientProtocol Invoke, BeginInvoke/EndInvoke and InvokeAsync.
' Each path packs the arguments into an object array in declared parameter order and reads the
' DataSet from the first element of the result array. The event-based path keeps one completion
' delegate per operation in a field, creates it on first use, and reuses it for later calls.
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
    ''' Blocking call for the summary_23_1_0 operation, sending 24 values. With Wrapped literal
    ''' style, the request element is named after the operation and each parameter becomes a child
    ''' element named after it. Renaming a parameter therefore changes the XML the service receives.
    ''' The from_/to_ pairs are sent exactly as given, with no ordering or emptiness check here.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_follow_up_s"& _ 
        "ummary_23_1_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_internal_activity_follow_up_summary_23_1_0(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal from_internal_activity_status As String, ByVal to_internal_activity_status As String, ByVal from_internal_activity_type As String, ByVal to_internal_activity_type As String, ByVal rows() As Integer, ByVal from_activity As String, ByVal to_activity As String, ByVal from_wo As String, ByVal to_wo As String, ByVal part_type_filter As String) As System.Data.DataSet
        ' Invoke finds this method's SOAP metadata by the name string, so the string must equal
        ' the method name. The array must list the parameters in declared order, with rows at
        ' index 18 and part_type_filter last at index 23. The call blocks until the response
        ' arrives, and a SOAP fault surfaces as a SoapException.
        Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_follow_up_summary_23_1_0", New Object() {company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, from_internal_activity_status, to_internal_activity_status, from_internal_activity_type, to_internal_activity_type, rows, from_activity, to_activity, from_wo, to_wo, part_type_filter})
        ' Element 0 holds the operation's return value. If the response carries no DataSet, CType
        ' of Nothing yields Nothing, while any other type would raise InvalidCastException.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the same request without blocking the caller. The callback runs when the call
    ''' finishes. asyncState is only carried through IAsyncResult.AsyncState and is never sent to
    ''' the service.
    ''' </summary>
    Public Function Beginfensavo_get_internal_activity_follow_up_summary_23_1_0(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal from_internal_activity_status As String, ByVal to_internal_activity_status As String, ByVal from_internal_activity_type As String, ByVal to_internal_activity_type As String, ByVal rows() As Integer, ByVal from_activity As String, ByVal to_activity As String, ByVal from_wo As String, ByVal to_wo As String, ByVal part_type_filter As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument array must stay identical in content and order to the blocking version,
        ' because both describe the same SOAP message.
        Return Me.BeginInvoke("fensavo_get_internal_activity_follow_up_summary_23_1_0", New Object() {company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, from_internal_activity_status, to_internal_activity_status, from_internal_activity_type, to_internal_activity_type, rows, from_activity, to_activity, from_wo, to_wo, part_type_filter}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The asyncResult must come from the matching Begin call. If the call is still running, this
    ''' waits for it, and any transport or SOAP error from the call is thrown here rather than in
    ''' Begin.
    ''' </summary>
    Public Function Endfensavo_get_internal_activity_follow_up_summary_23_1_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The same element-0 cast as the blocking call, so a missing DataSet again comes back as
        ' Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Convenience overload that passes Nothing as userState. Completions of several such calls
    ''' cannot then be told apart by their state.
    ''' </summary>
    Public Overloads Sub fensavo_get_internal_activity_follow_up_summary_23_1_0Async(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal from_internal_activity_status As String, ByVal to_internal_activity_status As String, ByVal from_internal_activity_type As String, ByVal to_internal_activity_type As String, ByVal rows() As Integer, ByVal from_activity As String, ByVal to_activity As String, ByVal from_wo As String, ByVal to_wo As String, ByVal part_type_filter As String)
        Me.fensavo_get_internal_activity_follow_up_summary_23_1_0Async(company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, from_internal_activity_status, to_internal_activity_status, from_internal_activity_type, to_internal_activity_type, rows, from_activity, to_activity, from_wo, to_wo, part_type_filter, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based variant: it returns at once, and the outcome arrives later through the Completed
    ''' event together with the userState supplied here.
    ''' </summary>
    Public Overloads Sub fensavo_get_internal_activity_follow_up_summary_23_1_0Async(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal from_internal_activity_status As String, ByVal to_internal_activity_status As String, ByVal from_internal_activity_type As String, ByVal to_internal_activity_type As String, ByVal rows() As Integer, ByVal from_activity As String, ByVal to_activity As String, ByVal from_wo As String, ByVal to_wo As String, ByVal part_type_filter As String, ByVal userState As Object)
        ' The completion delegate is built only once and stored, so every later call of this
        ' operation reuses the same instance.
        If (Me.fensavo_get_internal_activity_follow_up_summary_23_1_0OperationCompleted Is Nothing) Then
            Me.fensavo_get_internal_activity_follow_up_summary_23_1_0OperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_follow_up_summary_23_1_0OperationCompleted
        End If
        ' InvokeAsync captures the caller's synchronization context and posts the completion back
        ' to it, so a call started on a UI thread is also finished on that thread. The stored
        ' delegate receives the InvokeCompletedEventArgs.
        Me.InvokeAsync("fensavo_get_internal_activity_follow_up_summary_23_1_0", New Object() {company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, from_internal_activity_status, to_internal_activity_status, from_internal_activity_type, to_internal_activity_type, rows, from_activity, to_activity, from_wo, to_wo, part_type_filter}, Me.fensavo_get_internal_activity_follow_up_summary_23_1_0OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The Object parameter matches the SendOrPostCallback signature that InvokeAsync requires.
    ''' </summary>
    Private Sub Onfensavo_get_internal_activity_follow_up_summary_23_1_0OperationCompleted(ByVal arg As Object)
        ' This tests the event's backing field directly, so no event args are built when nobody
        ' has subscribed, and in that case the result is simply discarded.
        If (Not (Me.fensavo_get_internal_activity_follow_up_summary_23_1_0CompletedEvent) Is Nothing) Then
            ' InvokeAsync always hands an InvokeCompletedEventArgs to this delegate, so the cast
            ' holds on that path. Any other caller passing a different object would get
            ' InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Copies the raw Results array, Error, Cancelled flag and the caller's UserState into
            ' the operation-specific event args. Subscribers must check Error and Cancelled before
            ' using the result.
            RaiseEvent fensavo_get_internal_activity_follow_up_summary_23_1_0Completed(Me, New fensavo_get_internal_activity_follow_up_summary_23_1_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call for the checklist_summary_16_1_23 operation. It sends the same filters as the
    ''' summary operation above except part_type_filter, which makes 23 values in total.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_follow_up_c"& _ 
        "hecklist_summary_16_1_23", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_internal_activity_follow_up_checklist_summary_16_1_23(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal from_internal_activity_status As String, ByVal to_internal_activity_status As String, ByVal from_internal_activity_type As String, ByVal to_internal_activity_type As String, ByVal rows() As Integer, ByVal from_activity As String, ByVal to_activity As String, ByVal from_wo As String, ByVal to_wo As String) As System.Data.DataSet
        ' Positions run from 0 to 22, with to_wo as the last element. Adding a parameter here
        ' without also adding it to the signature would break Invoke's positional mapping.
        Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_follow_up_checklist_summary_16_1_23", New Object() {company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, from_internal_activity_status, to_internal_activity_status, from_internal_activity_type, to_internal_activity_type, rows, from_activity, to_activity, from_wo, to_wo})
        ' A response without a DataSet gives Nothing, and a wrong type gives InvalidCastException.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Only the 23-element array becomes the SOAP body, while callback and asyncState stay on the
    ''' client side.
    ''' </summary>
    Public Function Beginfensavo_get_internal_activity_follow_up_checklist_summary_16_1_23(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal from_internal_activity_status As String, ByVal to_internal_activity_status As String, ByVal from_internal_activity_type As String, ByVal to_internal_activity_type As String, ByVal rows() As Integer, ByVal from_activity As String, ByVal to_activity As String, ByVal from_wo As String, ByVal to_wo As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' This must mirror the blocking call's array element for element.
        Return Me.BeginInvoke("fensavo_get_internal_activity_follow_up_checklist_summary_16_1_23", New Object() {company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, from_internal_activity_status, to_internal_activity_status, from_internal_activity_type, to_internal_activity_type, rows, from_activity, to_activity, from_wo, to_wo}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Pair this only with an IAsyncResult from
    ''' Beginfensavo_get_internal_activity_follow_up_checklist_summary_16_1_23. Errors raised during
    ''' the call are thrown here.
    ''' </summary>
    Public Function Endfensavo_get_internal_activity_follow_up_checklist_summary_16_1_23(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards to the userState overload with Nothing as the state.
    ''' </summary>
    Public Overloads Sub fensavo_get_internal_activity_follow_up_checklist_summary_16_1_23Async(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal from_internal_activity_status As String, ByVal to_internal_activity_status As String, ByVal from_internal_activity_type As String, ByVal to_internal_activity_type As String, ByVal rows() As Integer, ByVal from_activity As String, ByVal to_activity As String, ByVal from_wo As String, ByVal to_wo As String)
        Me.fensavo_get_internal_activity_follow_up_checklist_summary_16_1_23Async(company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, from_internal_activity_status, to_internal_activity_status, from_internal_activity_type, to_internal_activity_type, rows, from_activity, to_activity, from_wo, to_wo, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the call and returns immediately. The result arrives through this operation's own
    ''' Completed event, not through the events of the other operations.
    ''' </summary>
    Public Overloads Sub fensavo_get_internal_activity_follow_up_checklist_summary_16_1_23Async(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal from_internal_activity_status As String, ByVal to_internal_activity_status As String, ByVal from_internal_activity_type As String, ByVal to_internal_activity_type As String, ByVal rows() As Integer, ByVal from_activity As String, ByVal to_activity As String, ByVal from_wo As String, ByVal to_wo As String, ByVal userState As Object)
        ' Lazily creates the per-operation callback so that repeated calls share one delegate.
        If (Me.fensavo_get_internal_activity_follow_up_checklist_summary_16_1_23OperationCompleted Is Nothing) Then
            Me.fensavo_get_internal_activity_follow_up_checklist_summary_16_1_23OperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_follow_up_checklist_summary_16_1_23OperationCompleted
        End If
        ' The array matches the blocking version. userState travels with the call and comes back
        ' unchanged in the event args.
        Me.InvokeAsync("fensavo_get_internal_activity_follow_up_checklist_summary_16_1_23", New Object() {company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, from_internal_activity_status, to_internal_activity_status, from_internal_activity_type, to_internal_activity_type, rows, from_activity, to_activity, from_wo, to_wo}, Me.fensavo_get_internal_activity_follow_up_checklist_summary_16_1_23OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs on the context captured by InvokeAsync and turns the untyped argument into this
    ''' operation's event.
    ''' </summary>
    Private Sub Onfensavo_get_internal_activity_follow_up_checklist_summary_16_1_23OperationCompleted(ByVal arg As Object)
        ' With no subscriber the call still completes, but its DataSet is not delivered anywhere.
        If (Not (Me.fensavo_get_internal_activity_follow_up_checklist_summary_16_1_23CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through unchanged, without
            ' inspecting them here.
            RaiseEvent fensavo_get_internal_activity_follow_up_checklist_summary_16_1_23Completed(Me, New fensavo_get_internal_activity_follow_up_checklist_summary_16_1_23CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call for the checklist_summary_23_1_0 operation. It takes the same 23 parameters as
    ''' the 16_1_23 checklist summary, plus part_type_filter appended last. Because the new value is
    ''' appended, every earlier position keeps its index.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_follow_up_c"& _ 
        "hecklist_summary_23_1_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_internal_activity_follow_up_checklist_summary_23_1_0(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal from_internal_activity_status As String, ByVal to_internal_activity_status As String, ByVal from_internal_activity_type As String, ByVal to_internal_activity_type As String, ByVal rows() As Integer, ByVal from_activity As String, ByVal to_activity As String, ByVal from_wo As String, ByVal to_wo As String, ByVal part_type_filter As String) As System.Data.DataSet
        ' part_type_filter occupies index 23, so the array has 24 elements, the same shape as the
        ' summary_23_1_0 request but under a different SOAP action.
        Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_follow_up_checklist_summary_23_1_0", New Object() {company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, from_internal_activity_status, to_internal_activity_status, from_internal_activity_type, to_internal_activity_type, rows, from_activity, to_activity, from_wo, to_wo, part_type_filter})
        ' The DataSet comes from element 0. An absent value yields Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' The asynchronous start carries the same 24 values, and callback and asyncState are appended
    ''' only as local arguments.
    ''' </summary>
    Public Function Beginfensavo_get_internal_activity_follow_up_checklist_summary_23_1_0(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal from_internal_activity_status As String, ByVal to_internal_activity_status As String, ByVal from_internal_activity_type As String, ByVal to_internal_activity_type As String, ByVal rows() As Integer, ByVal from_activity As String, ByVal to_activity As String, ByVal from_wo As String, ByVal to_wo As String, ByVal part_type_filter As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_internal_activity_follow_up_checklist_summary_23_1_0", New Object() {company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, from_internal_activity_status, to_internal_activity_status, from_internal_activity_type, to_internal_activity_type, rows, from_activity, to_activity, from_wo, to_wo, part_type_filter}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Waits if the call is not yet done and rethrows any failure from it.
    ''' </summary>
    Public Function Endfensavo_get_internal_activity_follow_up_checklist_summary_23_1_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Overload without state: it supplies Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_internal_activity_follow_up_checklist_summary_23_1_0Async(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal from_internal_activity_status As String, ByVal to_internal_activity_status As String, ByVal from_internal_activity_type As String, ByVal to_internal_activity_type As String, ByVal rows() As Integer, ByVal from_activity As String, ByVal to_activity As String, ByVal from_wo As String, ByVal to_wo As String, ByVal part_type_filter As String)
        Me.fensavo_get_internal_activity_follow_up_checklist_summary_23_1_0Async(company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, from_internal_activity_status, to_internal_activity_status, from_internal_activity_type, to_internal_activity_type, rows, from_activity, to_activity, from_wo, to_wo, part_type_filter, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based variant of checklist_summary_23_1_0. Its completion goes only to that
    ''' operation's Completed event.
    ''' </summary>
    Public Overloads Sub fensavo_get_internal_activity_follow_up_checklist_summary_23_1_0Async(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal from_internal_activity_status As String, ByVal to_internal_activity_status As String, ByVal from_internal_activity_type As String, ByVal to_internal_activity_type As String, ByVal rows() As Integer, ByVal from_activity As String, ByVal to_activity As String, ByVal from_wo As String, ByVal to_wo As String, ByVal part_type_filter As String, ByVal userState As Object)
        ' The delegate is created on first use and kept in a field for reuse by all later calls.
        If (Me.fensavo_get_internal_activity_follow_up_checklist_summary_23_1_0OperationCompleted Is Nothing) Then
            Me.fensavo_get_internal_activity_follow_up_checklist_summary_23_1_0OperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_follow_up_checklist_summary_23_1_0OperationCompleted
        End If
        ' The same 24-element array as the blocking call, together with the stored completion
        ' delegate and the caller's state.
        Me.InvokeAsync("fensavo_get_internal_activity_follow_up_checklist_summary_23_1_0", New Object() {company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, from_internal_activity_status, to_internal_activity_status, from_internal_activity_type, to_internal_activity_type, rows, from_activity, to_activity, from_wo, to_wo, part_type_filter}, Me.fensavo_get_internal_activity_follow_up_checklist_summary_23_1_0OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handler posted by InvokeAsync when this operation finishes, whether it succeeded, failed or
    ''' was cancelled.
    ''' </summary>
    Private Sub Onfensavo_get_internal_activity_follow_up_checklist_summary_23_1_0OperationCompleted(ByVal arg As Object)
        ' Skips building the event args when no handler is attached.
        If (Not (Me.fensavo_get_internal_activity_follow_up_checklist_summary_23_1_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the outcome in this operation's event-args type so subscribers can read a
            ' typed result.
            RaiseEvent fensavo_get_internal_activity_follow_up_checklist_summary_23_1_0Completed(Me, New fensavo_get_internal_activity_follow_up_checklist_summary_23_1_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call for the checklist_16_1_23 operation. Instead of the from_activity/to_activity
    ''' pair it sends a single record_link string after rows, giving 22 values.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_follow_up_c"& _ 
        "hecklist_16_1_23", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_internal_activity_follow_up_checklist_16_1_23(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal from_internal_activity_status As String, ByVal to_internal_activity_status As String, ByVal from_internal_activity_type As String, ByVal to_internal_activity_type As String, ByVal rows() As Integer, ByVal record_link As String, ByVal from_wo As String, ByVal to_wo As String) As System.Data.DataSet
        ' record_link sits at index 19, right after rows at 18, and to_wo is last at 21. Swapping
        ' record_link with the work-order values would send them under the wrong element names.
        Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_follow_up_checklist_16_1_23", New Object() {company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, from_internal_activity_status, to_internal_activity_status, from_internal_activity_type, to_internal_activity_type, rows, record_link, from_wo, to_wo})
        ' Returns element 0 cast to DataSet, or Nothing when the response holds none.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begins the 22-value request. The callback fires on completion, and asyncState is returned
    ''' through the IAsyncResult.
    ''' </summary>
    Public Function Beginfensavo_get_internal_activity_follow_up_checklist_16_1_23(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal from_internal_activity_status As String, ByVal to_internal_activity_status As String, ByVal from_internal_activity_type As String, ByVal to_internal_activity_type As String, ByVal rows() As Integer, ByVal record_link As String, ByVal from_wo As String, ByVal to_wo As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' This must stay aligned with the blocking call's array, including record_link at index
        ' 19.
        Return Me.BeginInvoke("fensavo_get_internal_activity_follow_up_checklist_16_1_23", New Object() {company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, from_internal_activity_status, to_internal_activity_status, from_internal_activity_type, to_internal_activity_type, rows, record_link, from_wo, to_wo}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes a call started by Beginfensavo_get_internal_activity_follow_up_checklist_16_1_23.
    ''' Exceptions from the request surface here.
    ''' </summary>
    Public Function Endfensavo_get_internal_activity_follow_up_checklist_16_1_23(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Delegates to the stateful overload with a Nothing state.
    ''' </summary>
    Public Overloads Sub fensavo_get_internal_activity_follow_up_checklist_16_1_23Async(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal from_internal_activity_status As String, ByVal to_internal_activity_status As String, ByVal from_internal_activity_type As String, ByVal to_internal_activity_type As String, ByVal rows() As Integer, ByVal record_link As String, ByVal from_wo As String, ByVal to_wo As String)
        Me.fensavo_get_internal_activity_follow_up_checklist_16_1_23Async(company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, from_internal_activity_status, to_internal_activity_status, from_internal_activity_type, to_internal_activity_type, rows, record_link, from_wo, to_wo, Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking variant of checklist_16_1_23 that reports through its own Completed event.
    ''' </summary>
    Public Overloads Sub fensavo_get_internal_activity_follow_up_checklist_16_1_23Async(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal from_internal_activity_status As String, ByVal to_internal_activity_status As String, ByVal from_internal_activity_type As String, ByVal to_internal_activity_type As String, ByVal rows() As Integer, ByVal record_link As String, ByVal from_wo As String, ByVal to_wo As String, ByVal userState As Object)
        ' A single delegate per operation is created lazily and then shared by every call.
        If (Me.fensavo_get_internal_activity_follow_up_checklist_16_1_23OperationCompleted Is Nothing) Then
            Me.fensavo_get_internal_activity_follow_up_checklist_16_1_23OperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_follow_up_checklist_16_1_23OperationCompleted
        End If
        ' Sends the same 22 values in order and hands over the stored delegate and userState.
        Me.InvokeAsync("fensavo_get_internal_activity_follow_up_checklist_16_1_23", New Object() {company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, from_internal_activity_status, to_internal_activity_status, from_internal_activity_type, to_internal_activity_type, rows, record_link, from_wo, to_wo}, Me.fensavo_get_internal_activity_follow_up_checklist_16_1_23OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Invoked through the captured synchronization context once checklist_16_1_23 finishes.
    ''' </summary>
    Private Sub Onfensavo_get_internal_activity_follow_up_checklist_16_1_23OperationCompleted(ByVal arg As Object)
        ' With no subscriber the completion is dropped without creating event args.
        If (Not (Me.fensavo_get_internal_activity_follow_up_checklist_16_1_23CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the raw outcome fields into the operation-specific args without checking
            ' them.
            RaiseEvent fensavo_get_internal_activity_follow_up_checklist_16_1_23Completed(Me, New fensavo_get_internal_activity_follow_up_checklist_16_1_23CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call for the checklist_23_1_0 operation, which is the record_link checklist with
    ''' part_type_filter appended. That makes 23 values.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_follow_up_c"& _ 
        "hecklist_23_1_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_internal_activity_follow_up_checklist_23_1_0(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal from_internal_activity_status As String, ByVal to_internal_activity_status As String, ByVal from_internal_activity_type As String, ByVal to_internal_activity_type As String, ByVal rows() As Integer, ByVal record_link As String, ByVal from_wo As String, ByVal to_wo As String, ByVal part_type_filter As String) As System.Data.DataSet
        ' part_type_filter is at index 22, after to_wo. Every earlier index matches the 16_1_23
        ' checklist call.
        Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_follow_up_checklist_23_1_0", New Object() {company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, from_internal_activity_status, to_internal_activity_status, from_internal_activity_type, to_internal_activity_type, rows, record_link, from_wo, to_wo, part_type_filter})
        ' Element 0 is returned as a DataSet. Nothing results when the service returns no data
        ' value.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Asynchronous start of the 23-value checklist request. callback and asyncState are not
    ''' serialized.
    ''' </summary>
    Public Function Beginfensavo_get_internal_activity_follow_up_checklist_23_1_0(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal from_internal_activity_status As String, ByVal to_internal_activity_status As String, ByVal from_internal_activity_type As String, ByVal to_internal_activity_type As String, ByVal rows() As Integer, ByVal record_link As String, ByVal from_wo As String, ByVal to_wo As String, ByVal part_type_filter As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Keep this array identical to the blocking version.
        Return Me.BeginInvoke("fensavo_get_internal_activity_follow_up_checklist_23_1_0", New Object() {company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, from_internal_activity_status, to_internal_activity_status, from_internal_activity_type, to_internal_activity_type, rows, record_link, from_wo, to_wo, part_type_filter}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Must receive the IAsyncResult from the matching Begin call. It blocks until completion and
    ''' rethrows errors.
    ''' </summary>
    Public Function Endfensavo_get_internal_activity_follow_up_checklist_23_1_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState to the full overload.
    ''' </summary>
    Public Overloads Sub fensavo_get_internal_activity_follow_up_checklist_23_1_0Async(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal from_internal_activity_status As String, ByVal to_internal_activity_status As String, ByVal from_internal_activity_type As String, ByVal to_internal_activity_type As String, ByVal rows() As Integer, ByVal record_link As String, ByVal from_wo As String, ByVal to_wo As String, ByVal part_type_filter As String)
        Me.fensavo_get_internal_activity_follow_up_checklist_23_1_0Async(company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, from_internal_activity_status, to_internal_activity_status, from_internal_activity_type, to_internal_activity_type, rows, record_link, from_wo, to_wo, part_type_filter, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based checklist_23_1_0 call. It returns immediately and reports through its own
    ''' Completed event.
    ''' </summary>
    Public Overloads Sub fensavo_get_internal_activity_follow_up_checklist_23_1_0Async(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal from_internal_activity_status As String, ByVal to_internal_activity_status As String, ByVal from_internal_activity_type As String, ByVal to_internal_activity_type As String, ByVal rows() As Integer, ByVal record_link As String, ByVal from_wo As String, ByVal to_wo As String, ByVal part_type_filter As String, ByVal userState As Object)
        ' The completion delegate is built on first use and reused afterwards.
        If (Me.fensavo_get_internal_activity_follow_up_checklist_23_1_0OperationCompleted Is Nothing) Then
            Me.fensavo_get_internal_activity_follow_up_checklist_23_1_0OperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_follow_up_checklist_23_1_0OperationCompleted
        End If
        ' The same 23-element array goes to InvokeAsync along with the stored delegate and the
        ' caller's state.
        Me.InvokeAsync("fensavo_get_internal_activity_follow_up_checklist_23_1_0", New Object() {company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, from_internal_activity_status, to_internal_activity_status, from_internal_activity_type, to_internal_activity_type, rows, record_link, from_wo, to_wo, part_type_filter}, Me.fensavo_get_internal_activity_follow_up_checklist_23_1_0OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for checklist_23_1_0, posted back to the context that started the call.
    ''' </summary>
    Private Sub Onfensavo_get_internal_activity_follow_up_checklist_23_1_0OperationCompleted(ByVal arg As Object)
        ' Does nothing when no handler is attached to the event.
        If (Not (Me.fensavo_get_internal_activity_follow_up_checklist_23_1_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Copies Results, Error, Cancelled and UserState into the typed event args unchanged.
            RaiseEvent fensavo_get_internal_activity_follow_up_checklist_23_1_0Completed(Me, New fensavo_get_internal_activity_follow_up_checklist_23_1_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call for the SF166 material list operation. It sends two strings and two integers
    ''' instead of the report filter ranges.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_SF166_material_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_SF166_material_list(ByVal company_id As String, ByVal company_key As String, ByVal intERP_connection_type As Integer, ByVal p_order As Integer) As System.Data.DataSet
        ' The two Integer values are boxed into the object array and serialized as integer
        ' elements. The positions are company_id, company_key, intERP_connection_type and p_order.
        Dim results() As Object = Me.Invoke("fensavo_get_SF166_material_list", New Object() {company_id, company_key, intERP_connection_type, p_order})
        ' Returns element 0 as a DataSet, or Nothing if the response carries none.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the four-value request without blocking. asyncState is available later through the
    ''' IAsyncResult.
    ''' </summary>
    Public Function Beginfensavo_get_SF166_material_list(ByVal company_id As String, ByVal company_key As String, ByVal intERP_connection_type As Integer, ByVal p_order As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' This must list the same four values in the same order as the blocking call.
        Return Me.BeginInvoke("fensavo_get_SF166_material_list", New Object() {company_id, company_key, intERP_connection_type, p_order}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Finishes a call started by Beginfensavo_get_SF166_material_list, waiting if needed and
    ''' rethrowing any failure.
    ''' </summary>
    Public Function Endfensavo_get_SF166_material_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same cast of element 0 as the blocking call.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_SF166_material_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal intERP_connection_type As Integer, ByVal p_order As Integer)
        Me.fensavo_get_SF166_material_listAsync(company_id, company_key, intERP_connection_type, p_order, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based material list call that returns at once and completes later through its stored
    ''' delegate.
    ''' </summary>
    Public Overloads Sub fensavo_get_SF166_material_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal intERP_connection_type As Integer, ByVal p_order As Integer, ByVal userState As Object)
        ' Creates the completion delegate only when the field is still empty, so later calls share
        ' it.
        If (Me.fensavo_get_SF166_material_listOperationCompleted Is Nothing) Then
            Me.fensavo_get_SF166_material_listOperationCompleted = AddressOf Me.Onfensavo_get_SF166_material_listOperationCompleted
        End If
        ' The four values go to InvokeAsync with the stored delegate. userState comes back with
        ' the completion, so concurrent calls can be told apart.
        Me.InvokeAsync("fensavo_get_SF166_material_list", New Object() {company_id, company_key, intERP_connection_type, p_order}, Me.fensavo_get_SF166_material_listOperationCompleted, userState)
    End Sub
    
End Class
