' Sends requests to remote SOAP report operations for production stop lists, stop-time follow-up,
' weekly OEE per department and production scrap time. Each reply comes back as a DataSet, except
' the scrap-time reply, which is a String. Each operation is offered in up to three calling
' styles, and all of them pack the same arguments into an Object array in the same order: a
' blocking call through Invoke, a Begin/End pair through BeginInvoke and EndInvoke, and an
' event-based pair through InvokeAsync. The event-based style keeps one completion delegate per
' operation on the proxy instance, which unpacks InvokeCompletedEventArgs and raises that
' operation's Completed event. The operation-name string in every call must match the name of a
' proxy method that carries a SoapDocumentMethodAttribute, because the base class looks up the
' SOAP action and parameter layout on that method by name.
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
    
    '''<remarks/>
    Public Function Beginfensavo_report_stop_list_3_0_M(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal part_no As String, ByVal stop_reason As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the request and returns at once without waiting for the reply. The base class
        ' maps array elements to SOAP parameters by position, so the order must match the
        ' parameters of the method named in the string. The callback runs when the reply arrives,
        ' and asyncState comes back as the AsyncState of the returned IAsyncResult.
        Return Me.BeginInvoke("fensavo_report_stop_list_3_0_M", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, part_no, stop_reason, username}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_report_stop_list_3_0_M(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke waits if the reply has not arrived yet. Any SOAP fault or transport error from
        ' the request is thrown here, not in the Begin call. The IAsyncResult must be the one
        ' returned by the matching Begin call on this same proxy instance.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Element 0 of the result array holds the operation's return value. CType raises
        ' InvalidCastException if that element is not a DataSet, while a Nothing reply passes
        ' through as Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_stop_list_3_0_MAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal part_no As String, ByVal stop_reason As String, ByVal username As String)
        ' Forwards with a Nothing user state, so the Completed handler receives Nothing in
        ' UserState and cannot tell overlapping calls apart by it. Callers that run several
        ' requests at once should use the overload that takes userState.
        Me.fensavo_report_stop_list_3_0_MAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, part_no, stop_reason, username, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_stop_list_3_0_MAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal part_no As String, ByVal stop_reason As String, ByVal username As String, ByVal userState As Object)
        ' The completion delegate is created on the first event-based call and then reused. Every
        ' later call on this instance therefore routes through the same delegate, which points
        ' back to this proxy's handler below.
        If (Me.fensavo_report_stop_list_3_0_MOperationCompleted Is Nothing) Then
            Me.fensavo_report_stop_list_3_0_MOperationCompleted = AddressOf Me.Onfensavo_report_stop_list_3_0_MOperationCompleted
        End If
        ' InvokeAsync returns at once and captures the caller's synchronization context. The
        ' completion delegate, and with it the Completed event, then runs on that context, for
        ' example the UI thread of a forms application, so handlers there may touch controls
        ' directly.
        Me.InvokeAsync("fensavo_report_stop_list_3_0_M", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, part_no, stop_reason, username}, Me.fensavo_report_stop_list_3_0_MOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs on the captured context when an event-based call of this operation finishes. The arg
    ''' value carries the InvokeCompletedEventArgs built by the base class.
    ''' </summary>
    Private Sub Onfensavo_report_stop_list_3_0_MOperationCompleted(ByVal arg As Object)
        ' Testing the event's backing delegate field skips building the typed arguments when no
        ' handler is subscribed. In that case the reply, including any error it carries, is
        ' discarded without notice.
        If (Not (Me.fensavo_report_stop_list_3_0_MCompletedEvent) Is Nothing) Then
            ' This cast relies on the base class passing InvokeCompletedEventArgs; any other type
            ' would raise InvalidCastException on the completion context.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed on unchanged. A failed or
            ' cancelled request therefore reaches subscribers through Error or Cancelled rather
            ' than as a thrown exception, so handlers should check those before reading Results.
            RaiseEvent fensavo_report_stop_list_3_0_MCompleted(Me, New fensavo_report_stop_list_3_0_MCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_stop_list_2_6_I", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_report_stop_list_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal part_no As String, ByVal stop_reason As String, ByVal username As String) As System.Data.DataSet
        ' Blocks the calling thread until the reply arrives. Following the attribute on this
        ' method, the base class writes the 17 arguments as child elements of a wrapper element in
        ' literal style, in array order, and throws a SOAP fault as SoapException. The start_date
        ' and stop_date values are plain strings, so they go out exactly as passed and the proxy
        ' does no date parsing or formatting.
        Dim results() As Object = Me.Invoke("fensavo_report_stop_list_2_6_I", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, part_no, stop_reason, username})
        ' Only element 0 is read, because the operation declares no ByRef parameters that would
        ' fill later elements of the array.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_report_stop_list_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal part_no As String, ByVal stop_reason As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Builds the same 17-element array as the blocking call, so a change to the parameter list
        ' must be made in every style of this operation to keep the wire order identical.
        Return Me.BeginInvoke("fensavo_report_stop_list_2_6_I", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, part_no, stop_reason, username}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_report_stop_list_2_6_I(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Pass only the IAsyncResult from Beginfensavo_report_stop_list_2_6_I. A fault from the
        ' request is thrown here, not in the Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The cast behaves as in the blocking call: a reply that is not a DataSet raises
        ' InvalidCastException, and a Nothing reply is returned as Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_stop_list_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal part_no As String, ByVal stop_reason As String, ByVal username As String)
        ' Supplies Nothing as the user state, which the handler then sees in UserState.
        Me.fensavo_report_stop_list_2_6_IAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, part_no, stop_reason, username, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_stop_list_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal part_no As String, ByVal stop_reason As String, ByVal username As String, ByVal userState As Object)
        ' Creates this operation's completion delegate once per proxy instance; it is separate
        ' from the delegates of the other operations, so each operation raises only its own
        ' Completed event.
        If (Me.fensavo_report_stop_list_2_6_IOperationCompleted Is Nothing) Then
            Me.fensavo_report_stop_list_2_6_IOperationCompleted = AddressOf Me.Onfensavo_report_stop_list_2_6_IOperationCompleted
        End If
        ' Same argument order as the blocking and Begin calls. The userState object is handed back
        ' unchanged in the Completed event, which makes it the way to match a reply to its
        ' request.
        Me.InvokeAsync("fensavo_report_stop_list_2_6_I", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, part_no, stop_reason, username}, Me.fensavo_report_stop_list_2_6_IOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the 2_6_I operation; it runs on the context captured when the
    ''' event-based call started.
    ''' </summary>
    Private Sub Onfensavo_report_stop_list_2_6_IOperationCompleted(ByVal arg As Object)
        ' When no handler is subscribed, the reply and any error are dropped here.
        If (Not (Me.fensavo_report_stop_list_2_6_ICompletedEvent) Is Nothing) Then
            ' The base class supplies InvokeCompletedEventArgs, so this cast matches what
            ' InvokeAsync passes to the completion delegate.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are forwarded as received, so subscribers must check them before
            ' reading the results from the event arguments.
            RaiseEvent fensavo_report_stop_list_2_6_ICompleted(Me, New fensavo_report_stop_list_2_6_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_oee_department_per_week", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_report_oee_department_per_week(ByVal company_id As String, ByVal company_key As String, ByVal app As String, ByVal dep As String, ByVal from_machine As String, ByVal to_machine As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String) As System.Data.DataSet
        ' Sends nine string arguments in the order given, dates included as text. The reply must
        ' deserialize to a DataSet for the cast below to succeed.
        Dim results() As Object = Me.Invoke("fensavo_report_oee_department_per_week", New Object() {company_id, company_key, app, dep, from_machine, to_machine, start_date, stop_date, username})
        ' Element 0 is the reply; Nothing stays Nothing and any other type raises
        ' InvalidCastException.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_report_oee_department_per_week(ByVal company_id As String, ByVal company_key As String, ByVal app As String, ByVal dep As String, ByVal from_machine As String, ByVal to_machine As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same nine-element order as the blocking call; the callback and asyncState are
        ' not part of the SOAP message.
        Return Me.BeginInvoke("fensavo_report_oee_department_per_week", New Object() {company_id, company_key, app, dep, from_machine, to_machine, start_date, stop_date, username}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_report_oee_department_per_week(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for the reply if needed and rethrows any fault or transport error from the request
        ' started by the matching Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the first result element as a DataSet, as the blocking call does.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_oee_department_per_weekAsync(ByVal company_id As String, ByVal company_key As String, ByVal app As String, ByVal dep As String, ByVal from_machine As String, ByVal to_machine As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String)
        ' Delegates to the overload below with a Nothing user state.
        Me.fensavo_report_oee_department_per_weekAsync(company_id, company_key, app, dep, from_machine, to_machine, start_date, stop_date, username, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_oee_department_per_weekAsync(ByVal company_id As String, ByVal company_key As String, ByVal app As String, ByVal dep As String, ByVal from_machine As String, ByVal to_machine As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal userState As Object)
        ' The delegate for the weekly OEE operation is created lazily here and kept for later
        ' calls on this instance.
        If (Me.fensavo_report_oee_department_per_weekOperationCompleted Is Nothing) Then
            Me.fensavo_report_oee_department_per_weekOperationCompleted = AddressOf Me.Onfensavo_report_oee_department_per_weekOperationCompleted
        End If
        ' Returns immediately; the reply is delivered through the completion delegate on the
        ' caller's synchronization context.
        Me.InvokeAsync("fensavo_report_oee_department_per_week", New Object() {company_id, company_key, app, dep, from_machine, to_machine, start_date, stop_date, username}, Me.fensavo_report_oee_department_per_weekOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the weekly OEE operation.
    ''' </summary>
    Private Sub Onfensavo_report_oee_department_per_weekOperationCompleted(ByVal arg As Object)
        ' Without a subscriber nothing is raised, so a failure of this request goes unseen.
        If (Not (Me.fensavo_report_oee_department_per_weekCompletedEvent) Is Nothing) Then
            ' Casts the base-class completion data to reach its Results, Error, Cancelled and
            ' UserState.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the four completion values unchanged to the typed event arguments for this
            ' operation.
            RaiseEvent fensavo_report_oee_department_per_weekCompleted(Me, New fensavo_report_oee_department_per_weekCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_follow_up_stop_time_2_3_D", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_report_follow_up_stop_time_2_3_D(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason_group As Boolean) As System.Data.DataSet
        ' The start_date and stop_date values are Date here, and the XML serializer writes them as
        ' xs:dateTime. Their Kind decides the offset on the wire: Utc adds Z, Local adds this
        ' machine's offset, and Unspecified adds none, so the same clock time can reach the
        ' service as different instants. The Boolean goes out as true or false.
        Dim results() As Object = Me.Invoke("fensavo_report_follow_up_stop_time_2_3_D", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date, stop_reason_group})
        ' Returns the first result element as a DataSet; a Nothing reply stays Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_report_follow_up_stop_time_2_3_D(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason_group As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The seven elements, including the boxed Date and Boolean values, follow the blocking
        ' call's order exactly.
        Return Me.BeginInvoke("fensavo_report_follow_up_stop_time_2_3_D", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date, stop_reason_group}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_report_follow_up_stop_time_2_3_D(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Any error from the request started by the matching Begin call is thrown here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The cast raises InvalidCastException if the reply is not a DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_follow_up_stop_time_2_3_DAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason_group As Boolean)
        ' Forwards with a Nothing user state.
        Me.fensavo_report_follow_up_stop_time_2_3_DAsync(company_id, company_key, choice, dep_machine, start_date, stop_date, stop_reason_group, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_follow_up_stop_time_2_3_DAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason_group As Boolean, ByVal userState As Object)
        ' Lazily creates this operation's completion delegate, once per instance.
        If (Me.fensavo_report_follow_up_stop_time_2_3_DOperationCompleted Is Nothing) Then
            Me.fensavo_report_follow_up_stop_time_2_3_DOperationCompleted = AddressOf Me.Onfensavo_report_follow_up_stop_time_2_3_DOperationCompleted
        End If
        ' The Date values are boxed into the array and serialized when the request is sent, with
        ' the same Kind rules as the blocking call.
        Me.InvokeAsync("fensavo_report_follow_up_stop_time_2_3_D", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date, stop_reason_group}, Me.fensavo_report_follow_up_stop_time_2_3_DOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the 2_3_D stop-time operation.
    ''' </summary>
    Private Sub Onfensavo_report_follow_up_stop_time_2_3_DOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the result and any error are discarded.
        If (Not (Me.fensavo_report_follow_up_stop_time_2_3_DCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The four completion values are forwarded unchanged to this operation's typed event
            ' arguments.
            RaiseEvent fensavo_report_follow_up_stop_time_2_3_DCompleted(Me, New fensavo_report_follow_up_stop_time_2_3_DCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_follow_up_stop_time_3_0_C", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_report_follow_up_stop_time_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason_group As Boolean) As System.Data.DataSet
        ' Sends 13 arguments: five from/to string pairs, then both dates as Date, then the Boolean
        ' flag. The dates follow the xs:dateTime Kind rules described for the 2_3_D operation.
        Dim results() As Object = Me.Invoke("fensavo_report_follow_up_stop_time_3_0_C", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, stop_reason_group})
        ' Element 0 is the DataSet reply.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_report_follow_up_stop_time_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason_group As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The 13-element array must keep the same order as the blocking call for the positional
        ' mapping to line up.
        Return Me.BeginInvoke("fensavo_report_follow_up_stop_time_3_0_C", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, stop_reason_group}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_report_follow_up_stop_time_3_0_C(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for completion and rethrows any fault from the matching Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the reply cast to DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_follow_up_stop_time_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason_group As Boolean)
        ' Forwards with a Nothing user state.
        Me.fensavo_report_follow_up_stop_time_3_0_CAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, stop_reason_group, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_follow_up_stop_time_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason_group As Boolean, ByVal userState As Object)
        ' Creates the 3_0_C completion delegate on first use only.
        If (Me.fensavo_report_follow_up_stop_time_3_0_COperationCompleted Is Nothing) Then
            Me.fensavo_report_follow_up_stop_time_3_0_COperationCompleted = AddressOf Me.Onfensavo_report_follow_up_stop_time_3_0_COperationCompleted
        End If
        ' Starts the request without blocking; the reply comes back through the Completed event
        ' with userState attached.
        Me.InvokeAsync("fensavo_report_follow_up_stop_time_3_0_C", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, stop_reason_group}, Me.fensavo_report_follow_up_stop_time_3_0_COperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the 3_0_C operation.
    ''' </summary>
    Private Sub Onfensavo_report_follow_up_stop_time_3_0_COperationCompleted(ByVal arg As Object)
        ' Raises nothing, and so reports no error, when the event has no subscribers.
        If (Not (Me.fensavo_report_follow_up_stop_time_3_0_CCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards Results, Error, Cancelled and UserState unchanged.
            RaiseEvent fensavo_report_follow_up_stop_time_3_0_CCompleted(Me, New fensavo_report_follow_up_stop_time_3_0_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_follow_up_stop_time_15_2_15", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_report_follow_up_stop_time_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason_group As Boolean, ByVal from_shift As String, ByVal to_shift As String) As System.Data.DataSet
        ' Sends 15 arguments with start_date and stop_date as strings, followed by the Boolean
        ' flag and the from_shift and to_shift pair. The 3_0_N operation below takes the same
        ' list, but its dates are typed Date, so switching between the two changes how dates are
        ' written on the wire.
        Dim results() As Object = Me.Invoke("fensavo_report_follow_up_stop_time_15_2_15", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, stop_reason_group, from_shift, to_shift})
        ' Element 0 is the DataSet reply.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_report_follow_up_stop_time_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason_group As Boolean, ByVal from_shift As String, ByVal to_shift As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same 15-element order as the blocking call.
        Return Me.BeginInvoke("fensavo_report_follow_up_stop_time_15_2_15", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, stop_reason_group, from_shift, to_shift}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_report_follow_up_stop_time_15_2_15(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Any fault from the request is thrown here rather than in the Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the reply cast to DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_follow_up_stop_time_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason_group As Boolean, ByVal from_shift As String, ByVal to_shift As String)
        ' Forwards with a Nothing user state.
        Me.fensavo_report_follow_up_stop_time_15_2_15Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, stop_reason_group, from_shift, to_shift, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_follow_up_stop_time_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason_group As Boolean, ByVal from_shift As String, ByVal to_shift As String, ByVal userState As Object)
        ' Lazily creates the completion delegate for this operation and reuses it afterwards.
        If (Me.fensavo_report_follow_up_stop_time_15_2_15OperationCompleted Is Nothing) Then
            Me.fensavo_report_follow_up_stop_time_15_2_15OperationCompleted = AddressOf Me.Onfensavo_report_follow_up_stop_time_15_2_15OperationCompleted
        End If
        ' Same 15 arguments as the other styles; the string dates are sent as passed.
        Me.InvokeAsync("fensavo_report_follow_up_stop_time_15_2_15", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, stop_reason_group, from_shift, to_shift}, Me.fensavo_report_follow_up_stop_time_15_2_15OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the 15_2_15 operation.
    ''' </summary>
    Private Sub Onfensavo_report_follow_up_stop_time_15_2_15OperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the reply is discarded here.
        If (Not (Me.fensavo_report_follow_up_stop_time_15_2_15CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the four completion values unchanged.
            RaiseEvent fensavo_report_follow_up_stop_time_15_2_15Completed(Me, New fensavo_report_follow_up_stop_time_15_2_15CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_follow_up_stop_time_3_0_N", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_report_follow_up_stop_time_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason_group As Boolean, ByVal from_shift As String, ByVal to_shift As String) As System.Data.DataSet
        ' Sends the same 15 arguments as the 15_2_15 operation, but with Date-typed dates that are
        ' serialized as xs:dateTime according to their Kind.
        Dim results() As Object = Me.Invoke("fensavo_report_follow_up_stop_time_3_0_N", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, stop_reason_group, from_shift, to_shift})
        ' Element 0 is the DataSet reply.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_report_follow_up_stop_time_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason_group As Boolean, ByVal from_shift As String, ByVal to_shift As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array order matches the blocking call, including the trailing shift pair after the
        ' Boolean flag.
        Return Me.BeginInvoke("fensavo_report_follow_up_stop_time_3_0_N", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, stop_reason_group, from_shift, to_shift}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_report_follow_up_stop_time_3_0_N(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits if needed and rethrows any error from the matching Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the reply cast to DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_follow_up_stop_time_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason_group As Boolean, ByVal from_shift As String, ByVal to_shift As String)
        ' Forwards with a Nothing user state.
        Me.fensavo_report_follow_up_stop_time_3_0_NAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, stop_reason_group, from_shift, to_shift, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_follow_up_stop_time_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason_group As Boolean, ByVal from_shift As String, ByVal to_shift As String, ByVal userState As Object)
        ' Creates the 3_0_N completion delegate once per proxy instance.
        If (Me.fensavo_report_follow_up_stop_time_3_0_NOperationCompleted Is Nothing) Then
            Me.fensavo_report_follow_up_stop_time_3_0_NOperationCompleted = AddressOf Me.Onfensavo_report_follow_up_stop_time_3_0_NOperationCompleted
        End If
        ' Returns at once; completion arrives through the Completed event on the captured context.
        Me.InvokeAsync("fensavo_report_follow_up_stop_time_3_0_N", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, stop_reason_group, from_shift, to_shift}, Me.fensavo_report_follow_up_stop_time_3_0_NOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the 3_0_N operation.
    ''' </summary>
    Private Sub Onfensavo_report_follow_up_stop_time_3_0_NOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the reply and any error go unreported.
        If (Not (Me.fensavo_report_follow_up_stop_time_3_0_NCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The four completion values pass unchanged into the typed event arguments.
            RaiseEvent fensavo_report_follow_up_stop_time_3_0_NCompleted(Me, New fensavo_report_follow_up_stop_time_3_0_NCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_follow_up_prod_tot_scrap_time", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_report_follow_up_prod_tot_scrap_time(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date) As String
        ' Sends six arguments, with the two dates as Date, and unlike the other operations here
        ' expects a String reply.
        Dim results() As Object = Me.Invoke("fensavo_report_follow_up_prod_tot_scrap_time", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date})
        ' Element 0 holds the string reply; CType returns Nothing when the reply is Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_report_follow_up_prod_tot_scrap_time(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The six elements follow the same order as the blocking call.
        Return Me.BeginInvoke("fensavo_report_follow_up_prod_tot_scrap_time", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_report_follow_up_prod_tot_scrap_time(ByVal asyncResult As System.IAsyncResult) As String
        ' Any fault from the request is thrown here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the reply as a String, matching the blocking call.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_follow_up_prod_tot_scrap_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date)
        ' Forwards with a Nothing user state.
        Me.fensavo_report_follow_up_prod_tot_scrap_timeAsync(company_id, company_key, choice, dep_machine, start_date, stop_date, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_follow_up_prod_tot_scrap_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As String, ByVal dep_machine As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
        ' Lazily creates the scrap-time completion delegate and keeps it for later calls.
        If (Me.fensavo_report_follow_up_prod_tot_scrap_timeOperationCompleted Is Nothing) Then
            Me.fensavo_report_follow_up_prod_tot_scrap_timeOperationCompleted = AddressOf Me.Onfensavo_report_follow_up_prod_tot_scrap_timeOperationCompleted
        End If
        ' Starts the request without blocking; the string result is delivered through the
        ' Completed event.
        Me.InvokeAsync("fensavo_report_follow_up_prod_tot_scrap_time", New Object() {company_id, company_key, choice, dep_machine, start_date, stop_date}, Me.fensavo_report_follow_up_prod_tot_scrap_timeOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the scrap-time operation.
    ''' </summary>
    Private Sub Onfensavo_report_follow_up_prod_tot_scrap_timeOperationCompleted(ByVal arg As Object)
        ' If no handler is attached, the reply is dropped here.
        If (Not (Me.fensavo_report_follow_up_prod_tot_scrap_timeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards Results, Error, Cancelled and UserState unchanged to this operation's typed
            ' event arguments.
            RaiseEvent fensavo_report_follow_up_prod_tot_scrap_timeCompleted(Me, New fensavo_report_follow_up_prod_tot_scrap_timeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
