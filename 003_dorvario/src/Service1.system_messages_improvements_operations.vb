' Client-side SOAP proxy members that send improvement records, system messages, card instruction
' lookups and machine history queries to a remote web service, and hand back its Boolean, String
' or DataSet replies. Most operations offer three call styles: a blocking method built on Invoke,
' a Begin/End pair built on BeginInvoke and EndInvoke, and an event-based Async pair built on
' InvokeAsync whose private handler raises a typed Completed event. The Async overload without
' userState forwards Nothing to the full overload, which creates a completion delegate on first
' use and keeps it in a field that every later call of that operation reuses. Each path packs its
' arguments into an object array in parameter order, and the blocking and End methods read the
' reply from results(0). Option Strict Off permits implicit narrowing and late binding throughout
' the file, so type mistakes made while editing may only surface at run time.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_improvementsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal improvement_date As String, ByVal improvement_description As String, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal machine_id As String, ByVal tool_id As String, ByVal part_no As String, ByVal availability_improvement As Boolean, ByVal performance_improvement As Boolean, ByVal quality_improvement As Boolean, ByVal employee_sign As String, ByVal planned_finished As Date, ByVal planned_time As Double, ByVal planned_cost As Double, ByVal owner As String, ByVal planned_comment As String, ByVal finished_date As Date, ByVal real_time As Double, ByVal real_cost As Double, ByVal status As Integer, ByVal finished As Boolean, ByVal finished_comment As String)
        ' Forwards with userState Nothing, so the Completed event for a call made this way carries
        ' Nothing as UserState. The twenty-six values must stay in the same order as the full
        ' overload's parameters, because that overload copies them by position into the request
        ' array.
        Me.fensavo_update_improvementsAsync(company_id, company_key, record_no, improvement_date, improvement_description, department, zone, category, machine_id, tool_id, part_no, availability_improvement, performance_improvement, quality_improvement, employee_sign, planned_finished, planned_time, planned_cost, owner, planned_comment, finished_date, real_time, real_cost, status, finished, finished_comment, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_improvementsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal improvement_date As String, ByVal improvement_description As String, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal machine_id As String, ByVal tool_id As String, ByVal part_no As String, ByVal availability_improvement As Boolean, ByVal performance_improvement As Boolean, ByVal quality_improvement As Boolean, ByVal employee_sign As String, ByVal planned_finished As Date, ByVal planned_time As Double, ByVal planned_cost As Double, ByVal owner As String, ByVal planned_comment As String, ByVal finished_date As Date, ByVal real_time As Double, ByVal real_cost As Double, ByVal status As Integer, ByVal finished As Boolean, ByVal finished_comment As String, ByVal userState As Object)
        ' The completion delegate is built once and stored in a field, so later calls of this
        ' operation on the same proxy reuse that instance instead of creating a new one each time.
        If (Me.fensavo_update_improvementsOperationCompleted Is Nothing) Then
            ' The delegate points at the private handler below, which turns the protocol's untyped
            ' completion object into the typed Completed event.
            Me.fensavo_update_improvementsOperationCompleted = AddressOf Me.Onfensavo_update_improvementsOperationCompleted
        End If
        ' InvokeAsync returns at once. The operation name must match a method of this class that
        ' carries the SOAP method attribute, because the protocol reads the action and namespaces
        ' from it, and array positions map to that method's parameters: record_no third, status as
        ' Integer twenty-fourth. planned_finished and finished_date are Date values, which cannot
        ' be Nothing, so an unfinished improvement still sends a date (Nothing becomes 1/1/0001),
        ' while improvement_date travels as caller-formatted text.
        Me.InvokeAsync("fensavo_update_improvements", New Object() {company_id, company_key, record_no, improvement_date, improvement_description, department, zone, category, machine_id, tool_id, part_no, availability_improvement, performance_improvement, quality_improvement, employee_sign, planned_finished, planned_time, planned_cost, owner, planned_comment, finished_date, real_time, real_cost, status, finished, finished_comment}, Me.fensavo_update_improvementsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the asynchronous call ends, on the synchronization context captured when
    ''' InvokeAsync started, so a Windows Forms caller receives the event on its own UI thread.
    ''' </summary>
    Private Sub Onfensavo_update_improvementsOperationCompleted(ByVal arg As Object)
        ' VB names the hidden backing field of an event with an Event suffix; when
        ' fensavo_update_improvementsCompletedEvent is Nothing no handler is attached, and the
        ' event args are not built at all.
        If (Not (Me.fensavo_update_improvementsCompletedEvent) Is Nothing) Then
            ' The protocol hands its completion data over as Object; the cast recovers Results,
            ' Error, Cancelled and UserState.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' All four values pass through unchanged, so a failed or cancelled call still raises
            ' the event, and a handler has to check Error and Cancelled before relying on Results.
            RaiseEvent fensavo_update_improvementsCompleted(Me, New fensavo_update_improvementsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.shopfloor.example/ws/Service1/fensavo_save_new_improvement", RequestNamespace:="http://www.shopfloor.example/ws/Service1", ResponseNamespace:="http://www.shopfloor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Function fensavo_save_new_improvement(ByVal company_id As String, ByVal company_key As String, ByVal improvement_date As String, ByVal improvement_description As String, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal machine_id As String, ByVal tool_id As String, ByVal part_no As String, ByVal availability_improvement As Boolean, ByVal performance_improvement As Boolean, ByVal quality_improvement As Boolean, ByVal employee_sign As String, ByVal planned_finished As Date, ByVal planned_time As Double, ByVal planned_cost As Double, ByVal owner As String, ByVal planned_comment As String, ByVal finished_date As Date, ByVal real_time As Double, ByVal real_cost As Double, ByVal status As Integer, ByVal finished As Boolean, ByVal finished_comment As String) As Boolean
        ' Blocks the calling thread until the response arrives or the request times out. Unlike
        ' the update call there is no record_no, so the array holds twenty-five values, and their
        ' order must match this method's parameter list exactly. A SOAP fault from the server
        ' surfaces as an exception thrown by Invoke, not as a False return.
        Dim results() As Object = Me.Invoke("fensavo_save_new_improvement", New Object() {company_id, company_key, improvement_date, improvement_description, department, zone, category, machine_id, tool_id, part_no, availability_improvement, performance_improvement, quality_improvement, employee_sign, planned_finished, planned_time, planned_cost, owner, planned_comment, finished_date, real_time, real_cost, status, finished, finished_comment})
        ' With the wrapped parameter style the return value is the first element of results; CType
        ' unboxes it from Object back to Boolean.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_save_new_improvement(ByVal company_id As String, ByVal company_key As String, ByVal improvement_date As String, ByVal improvement_description As String, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal machine_id As String, ByVal tool_id As String, ByVal part_no As String, ByVal availability_improvement As Boolean, ByVal performance_improvement As Boolean, ByVal quality_improvement As Boolean, ByVal employee_sign As String, ByVal planned_finished As Date, ByVal planned_time As Double, ByVal planned_cost As Double, ByVal owner As String, ByVal planned_comment As String, ByVal finished_date As Date, ByVal real_time As Double, ByVal real_cost As Double, ByVal status As Integer, ByVal finished As Boolean, ByVal finished_comment As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking and returns the IAsyncResult the caller later
        ' hands to Endfensavo_save_new_improvement. The name string still refers to the
        ' synchronous method, so its SOAP attribute decides the action and namespaces used.
        Return Me.BeginInvoke("fensavo_save_new_improvement", New Object() {company_id, company_key, improvement_date, improvement_description, department, zone, category, machine_id, tool_id, part_no, availability_improvement, performance_improvement, quality_improvement, employee_sign, planned_finished, planned_time, planned_cost, owner, planned_comment, finished_date, real_time, real_cost, status, finished, finished_comment}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_save_new_improvement(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' EndInvoke waits if the request is still running and rethrows any failure from it, so
        ' errors of a Begin call appear here rather than in Begin.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same unpacking as the blocking call: element 0 carries the Boolean reply.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_save_new_improvementAsync(ByVal company_id As String, ByVal company_key As String, ByVal improvement_date As String, ByVal improvement_description As String, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal machine_id As String, ByVal tool_id As String, ByVal part_no As String, ByVal availability_improvement As Boolean, ByVal performance_improvement As Boolean, ByVal quality_improvement As Boolean, ByVal employee_sign As String, ByVal planned_finished As Date, ByVal planned_time As Double, ByVal planned_cost As Double, ByVal owner As String, ByVal planned_comment As String, ByVal finished_date As Date, ByVal real_time As Double, ByVal real_cost As Double, ByVal status As Integer, ByVal finished As Boolean, ByVal finished_comment As String)
        ' Convenience overload that fills userState with Nothing; the completion then cannot be
        ' told apart from other Nothing-state calls by UserState.
        Me.fensavo_save_new_improvementAsync(company_id, company_key, improvement_date, improvement_description, department, zone, category, machine_id, tool_id, part_no, availability_improvement, performance_improvement, quality_improvement, employee_sign, planned_finished, planned_time, planned_cost, owner, planned_comment, finished_date, real_time, real_cost, status, finished, finished_comment, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_save_new_improvementAsync(ByVal company_id As String, ByVal company_key As String, ByVal improvement_date As String, ByVal improvement_description As String, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal machine_id As String, ByVal tool_id As String, ByVal part_no As String, ByVal availability_improvement As Boolean, ByVal performance_improvement As Boolean, ByVal quality_improvement As Boolean, ByVal employee_sign As String, ByVal planned_finished As Date, ByVal planned_time As Double, ByVal planned_cost As Double, ByVal owner As String, ByVal planned_comment As String, ByVal finished_date As Date, ByVal real_time As Double, ByVal real_cost As Double, ByVal status As Integer, ByVal finished As Boolean, ByVal finished_comment As String, ByVal userState As Object)
        ' Lazy creation of the cached delegate for the save operation, shared by every Async save
        ' call on this proxy instance.
        If (Me.fensavo_save_new_improvementOperationCompleted Is Nothing) Then
            Me.fensavo_save_new_improvementOperationCompleted = AddressOf Me.Onfensavo_save_new_improvementOperationCompleted
        End If
        ' Twenty-five arguments in the same order as the synchronous method. userState is not sent
        ' to the server; it rides along and returns in the event args, which is how a caller
        ' matches a completion to the request that started it.
        Me.InvokeAsync("fensavo_save_new_improvement", New Object() {company_id, company_key, improvement_date, improvement_description, department, zone, category, machine_id, tool_id, part_no, availability_improvement, performance_improvement, quality_improvement, employee_sign, planned_finished, planned_time, planned_cost, owner, planned_comment, finished_date, real_time, real_cost, status, finished, finished_comment}, Me.fensavo_save_new_improvementOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the save operation, reached only through the delegate cached above.
    ''' </summary>
    Private Sub Onfensavo_save_new_improvementOperationCompleted(ByVal arg As Object)
        ' Returns without work when nothing subscribes to fensavo_save_new_improvementCompleted,
        ' whose backing field VB exposes under this Event-suffixed name.
        If (Not (Me.fensavo_save_new_improvementCompletedEvent) Is Nothing) Then
            ' The callback parameter arrives as Object, so it is cast back to the protocol's
            ' completion args.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Boolean reply stays inside Results; it is meaningful only when Error is Nothing
            ' and Cancelled is False.
            RaiseEvent fensavo_save_new_improvementCompleted(Me, New fensavo_save_new_improvementCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.shopfloor.example/ws/Service1/fensavo_delete_improvements", RequestNamespace:="http://www.shopfloor.example/ws/Service1", ResponseNamespace:="http://www.shopfloor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_delete_improvements(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal employee_sign As String) As Boolean
        ' Worked example: deleting record 42 with employee_sign "AB" sends {company_id,
        ' company_key, 42, "AB"}, and the server's Boolean reply comes back in results(0).
        Dim results() As Object = Me.Invoke("fensavo_delete_improvements", New Object() {company_id, company_key, record_no, employee_sign})
        ' CType unboxes the reply; a fault would already have been thrown by Invoke before this
        ' line runs.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_delete_improvements(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal employee_sign As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking start of the delete; pair it with one Endfensavo_delete_improvements call
        ' on the returned IAsyncResult to collect the reply and any error.
        Return Me.BeginInvoke("fensavo_delete_improvements", New Object() {company_id, company_key, record_no, employee_sign}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_delete_improvements(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Blocks until the delete finishes and rethrows any transport or SOAP fault raised during
        ' it.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Boolean reply at index 0, as in the blocking form.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_delete_improvementsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal employee_sign As String)
        ' Defaults userState to Nothing and delegates to the full overload.
        Me.fensavo_delete_improvementsAsync(company_id, company_key, record_no, employee_sign, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_delete_improvementsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal employee_sign As String, ByVal userState As Object)
        ' Delegate cache check; once assigned, the field stays set for the life of the proxy.
        If (Me.fensavo_delete_improvementsOperationCompleted Is Nothing) Then
            Me.fensavo_delete_improvementsOperationCompleted = AddressOf Me.Onfensavo_delete_improvementsOperationCompleted
        End If
        ' Four values in signature order; the call returns before the server answers, and
        ' completion arrives through the handler below.
        Me.InvokeAsync("fensavo_delete_improvements", New Object() {company_id, company_key, record_no, employee_sign}, Me.fensavo_delete_improvementsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Relays the delete completion to subscribers as a typed event.
    ''' </summary>
    Private Sub Onfensavo_delete_improvementsOperationCompleted(ByVal arg As Object)
        ' With no subscribers there is nothing to raise, so the handler returns without allocating
        ' event args.
        If (Not (Me.fensavo_delete_improvementsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are forwarded as they are, so subscribers see failures here
            ' instead of as thrown exceptions.
            RaiseEvent fensavo_delete_improvementsCompleted(Me, New fensavo_delete_improvementsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.shopfloor.example/ws/Service1/fensavo_create_system_message_16_1_1", RequestNamespace:="http://www.shopfloor.example/ws/Service1", ResponseNamespace:="http://www.shopfloor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_create_system_message_16_1_1(ByVal company_id As String, ByVal company_key As String, ByVal strMessage_type As String, ByVal strMessage_From As String, ByVal strMessage_To As String, ByVal strSubject As String, ByVal strMessage As String) As Boolean
        ' This operation and fensavo_create_system_message take identical parameters but are
        ' separate SOAP actions with their own URIs. Swapping one call for the other still
        ' compiles but runs a different server operation.
        Dim results() As Object = Me.Invoke("fensavo_create_system_message_16_1_1", New Object() {company_id, company_key, strMessage_type, strMessage_From, strMessage_To, strSubject, strMessage})
        ' Element 0 holds this variant's Boolean reply; any fault was already thrown by Invoke.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_create_system_message_16_1_1(ByVal company_id As String, ByVal company_key As String, ByVal strMessage_type As String, ByVal strMessage_From As String, ByVal strMessage_To As String, ByVal strSubject As String, ByVal strMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the 16_1_1 variant. The name string, not the VB method name, decides which
        ' server action runs, so a copy of this line used for the other variant must have its
        ' string changed too.
        Return Me.BeginInvoke("fensavo_create_system_message_16_1_1", New Object() {company_id, company_key, strMessage_type, strMessage_From, strMessage_To, strSubject, strMessage}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_create_system_message_16_1_1(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Waits for the 16_1_1 request to finish and rethrows its failure if it had one.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Boolean reply at index 0.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_create_system_message_16_1_1Async(ByVal company_id As String, ByVal company_key As String, ByVal strMessage_type As String, ByVal strMessage_From As String, ByVal strMessage_To As String, ByVal strSubject As String, ByVal strMessage As String)
        ' Forwards with Nothing as userState.
        Me.fensavo_create_system_message_16_1_1Async(company_id, company_key, strMessage_type, strMessage_From, strMessage_To, strSubject, strMessage, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_create_system_message_16_1_1Async(ByVal company_id As String, ByVal company_key As String, ByVal strMessage_type As String, ByVal strMessage_From As String, ByVal strMessage_To As String, ByVal strSubject As String, ByVal strMessage As String, ByVal userState As Object)
        ' This variant has its own delegate field, separate from the one for
        ' fensavo_create_system_message, so the two operations never share a completion handler.
        If (Me.fensavo_create_system_message_16_1_1OperationCompleted Is Nothing) Then
            Me.fensavo_create_system_message_16_1_1OperationCompleted = AddressOf Me.Onfensavo_create_system_message_16_1_1OperationCompleted
        End If
        ' Seven values in signature order: company_id and company_key first, then strMessage_type,
        ' strMessage_From, strMessage_To, strSubject and strMessage.
        Me.InvokeAsync("fensavo_create_system_message_16_1_1", New Object() {company_id, company_key, strMessage_type, strMessage_From, strMessage_To, strSubject, strMessage}, Me.fensavo_create_system_message_16_1_1OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the 16_1_1 Completed event rather than the plain create-message one, so subscribers
    ''' to one operation never receive completions of the other.
    ''' </summary>
    Private Sub Onfensavo_create_system_message_16_1_1OperationCompleted(ByVal arg As Object)
        ' Skips event construction when fensavo_create_system_message_16_1_1Completed has no
        ' handlers.
        If (Not (Me.fensavo_create_system_message_16_1_1CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results carries the Boolean reply, and UserState lets a subscriber match it to the
            ' request that supplied it.
            RaiseEvent fensavo_create_system_message_16_1_1Completed(Me, New fensavo_create_system_message_16_1_1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.shopfloor.example/ws/Service1/fensavo_create_system_message", RequestNamespace:="http://www.shopfloor.example/ws/Service1", ResponseNamespace:="http://www.shopfloor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_create_system_message(ByVal company_id As String, ByVal company_key As String, ByVal strMessage_type As String, ByVal strMessage_From As String, ByVal strMessage_To As String, ByVal strSubject As String, ByVal strMessage As String) As Boolean
        ' Same seven parameters as the 16_1_1 variant, but the SOAP action comes from this
        ' method's own attribute.
        Dim results() As Object = Me.Invoke("fensavo_create_system_message", New Object() {company_id, company_key, strMessage_type, strMessage_From, strMessage_To, strSubject, strMessage})
        ' Boolean reply at index 0, unboxed by CType.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_create_system_message(ByVal company_id As String, ByVal company_key As String, ByVal strMessage_type As String, ByVal strMessage_From As String, ByVal strMessage_To As String, ByVal strSubject As String, ByVal strMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the plain create-message action asynchronously; the returned IAsyncResult belongs
        ' to Endfensavo_create_system_message.
        Return Me.BeginInvoke("fensavo_create_system_message", New Object() {company_id, company_key, strMessage_type, strMessage_From, strMessage_To, strSubject, strMessage}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_create_system_message(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Blocks until the request completes; transport or SOAP failures are rethrown here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Boolean reply at index 0.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_create_system_messageAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMessage_type As String, ByVal strMessage_From As String, ByVal strMessage_To As String, ByVal strSubject As String, ByVal strMessage As String)
        ' Forwards with Nothing as userState.
        Me.fensavo_create_system_messageAsync(company_id, company_key, strMessage_type, strMessage_From, strMessage_To, strSubject, strMessage, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_create_system_messageAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMessage_type As String, ByVal strMessage_From As String, ByVal strMessage_To As String, ByVal strSubject As String, ByVal strMessage As String, ByVal userState As Object)
        ' Separate cached delegate for the plain create-message action.
        If (Me.fensavo_create_system_messageOperationCompleted Is Nothing) Then
            Me.fensavo_create_system_messageOperationCompleted = AddressOf Me.Onfensavo_create_system_messageOperationCompleted
        End If
        ' The request array mirrors the blocking call, so both paths send the same envelope for
        ' the same arguments.
        Me.InvokeAsync("fensavo_create_system_message", New Object() {company_id, company_key, strMessage_type, strMessage_From, strMessage_To, strSubject, strMessage}, Me.fensavo_create_system_messageOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion relay for the plain create-message action.
    ''' </summary>
    Private Sub Onfensavo_create_system_messageOperationCompleted(ByVal arg As Object)
        ' Checks the backing field of fensavo_create_system_messageCompleted for attached
        ' handlers.
        If (Not (Me.fensavo_create_system_messageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards results, error, cancellation flag and user state unchanged.
            RaiseEvent fensavo_create_system_messageCompleted(Me, New fensavo_create_system_messageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.shopfloor.example/ws/Service1/fensavo_get_SF144_instruction", RequestNamespace:="http://www.shopfloor.example/ws/Service1", ResponseNamespace:="http://www.shopfloor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_SF144_instruction(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String) As String
        ' Sends the card number as text and returns the server's String reply; the three values go
        ' in signature order.
        Dim results() As Object = Me.Invoke("fensavo_get_SF144_instruction", New Object() {company_id, company_key, strCard_no})
        ' A missing or nil reply element deserializes to Nothing, which CType passes through, so
        ' callers should check for Nothing as well as for empty text.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_SF144_instruction(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking start of the instruction lookup; the IAsyncResult must be passed to
        ' Endfensavo_get_SF144_instruction.
        Return Me.BeginInvoke("fensavo_get_SF144_instruction", New Object() {company_id, company_key, strCard_no}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_SF144_instruction(ByVal asyncResult As System.IAsyncResult) As String
        ' Waits for the lookup and rethrows any failure raised during it.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' String reply at index 0; Nothing is possible here just as in the blocking form.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_SF144_instructionAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String)
        ' Forwards with Nothing as userState.
        Me.fensavo_get_SF144_instructionAsync(company_id, company_key, strCard_no, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_SF144_instructionAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal userState As Object)
        ' Lazy creation of this lookup's cached completion delegate.
        If (Me.fensavo_get_SF144_instructionOperationCompleted Is Nothing) Then
            Me.fensavo_get_SF144_instructionOperationCompleted = AddressOf Me.Onfensavo_get_SF144_instructionOperationCompleted
        End If
        ' Three values in signature order; the String reply arrives later in the event args.
        Me.InvokeAsync("fensavo_get_SF144_instruction", New Object() {company_id, company_key, strCard_no}, Me.fensavo_get_SF144_instructionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion relay for the instruction lookup.
    ''' </summary>
    Private Sub Onfensavo_get_SF144_instructionOperationCompleted(ByVal arg As Object)
        ' Does nothing when fensavo_get_SF144_instructionCompleted has no subscribers.
        If (Not (Me.fensavo_get_SF144_instructionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the String result inside Results together with error, cancellation flag and
            ' user state.
            RaiseEvent fensavo_get_SF144_instructionCompleted(Me, New fensavo_get_SF144_instructionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.shopfloor.example/ws/Service1/fensavo_get_graphical_history_data", RequestNamespace:="http://www.shopfloor.example/ws/Service1", ResponseNamespace:="http://www.shopfloor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_graphical_history_data(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal iNumber_of_hours As Integer) As System.Data.DataSet
        ' Sends the machine id and an hour count; for example 24 sends {company_id, company_key,
        ' strMachine_id, 24}. The DataSet is rebuilt on the client by XmlSerializer from the
        ' schema and data in the response.
        Dim results() As Object = Me.Invoke("fensavo_get_graphical_history_data", New Object() {company_id, company_key, strMachine_id, iNumber_of_hours})
        ' Cast from Object to DataSet; a nil reply yields Nothing, so check before reading Tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_graphical_history_data(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal iNumber_of_hours As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking start of the history query; pair it with
        ' Endfensavo_get_graphical_history_data.
        Return Me.BeginInvoke("fensavo_get_graphical_history_data", New Object() {company_id, company_key, strMachine_id, iNumber_of_hours}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_graphical_history_data(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until the DataSet arrives and rethrows any fault of the request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same DataSet cast as the blocking form.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_graphical_history_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal iNumber_of_hours As Integer)
        ' Forwards with Nothing as userState.
        Me.fensavo_get_graphical_history_dataAsync(company_id, company_key, strMachine_id, iNumber_of_hours, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_graphical_history_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal iNumber_of_hours As Integer, ByVal userState As Object)
        ' Cached delegate for the history query, created on the first Async call.
        If (Me.fensavo_get_graphical_history_dataOperationCompleted Is Nothing) Then
            Me.fensavo_get_graphical_history_dataOperationCompleted = AddressOf Me.Onfensavo_get_graphical_history_dataOperationCompleted
        End If
        ' Four values in signature order, with the hour count sent as an Integer.
        Me.InvokeAsync("fensavo_get_graphical_history_data", New Object() {company_id, company_key, strMachine_id, iNumber_of_hours}, Me.fensavo_get_graphical_history_dataOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion relay for the history query.
    ''' </summary>
    Private Sub Onfensavo_get_graphical_history_dataOperationCompleted(ByVal arg As Object)
        ' Returns without work when no handler is attached to
        ' fensavo_get_graphical_history_dataCompleted.
        If (Not (Me.fensavo_get_graphical_history_dataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands the DataSet inside Results to subscribers along with error and cancellation
            ' state.
            RaiseEvent fensavo_get_graphical_history_dataCompleted(Me, New fensavo_get_graphical_history_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.shopfloor.example/ws/Service1/fensavo_get_graphical_history_data_interval", RequestNamespace:="http://www.shopfloor.example/ws/Service1", ResponseNamespace:="http://www.shopfloor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_graphical_history_data_interval(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strStart_time As String, ByVal strEnd_time As String) As System.Data.DataSet
        ' Interval form: the start and end times travel as strings, so their format is whatever
        ' the caller builds, and no Date conversion happens on the client.
        Dim results() As Object = Me.Invoke("fensavo_get_graphical_history_data_interval", New Object() {company_id, company_key, strMachine_id, strStart_time, strEnd_time})
        ' DataSet reply at index 0, Nothing when the response element is nil.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_graphical_history_data_interval(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strStart_time As String, ByVal strEnd_time As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking start of the interval query; the IAsyncResult belongs to
        ' Endfensavo_get_graphical_history_data_interval.
        Return Me.BeginInvoke("fensavo_get_graphical_history_data_interval", New Object() {company_id, company_key, strMachine_id, strStart_time, strEnd_time}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_graphical_history_data_interval(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for the interval query and rethrows any failure from it.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same DataSet cast as the blocking form.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_graphical_history_data_intervalAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strStart_time As String, ByVal strEnd_time As String)
        ' Forwards with Nothing as userState.
        Me.fensavo_get_graphical_history_data_intervalAsync(company_id, company_key, strMachine_id, strStart_time, strEnd_time, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_graphical_history_data_intervalAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strStart_time As String, ByVal strEnd_time As String, ByVal userState As Object)
        ' Cached delegate for the interval query, separate from the hour-count query's field.
        If (Me.fensavo_get_graphical_history_data_intervalOperationCompleted Is Nothing) Then
            Me.fensavo_get_graphical_history_data_intervalOperationCompleted = AddressOf Me.Onfensavo_get_graphical_history_data_intervalOperationCompleted
        End If
        ' Five values in signature order: company values, machine id, then start and end text.
        Me.InvokeAsync("fensavo_get_graphical_history_data_interval", New Object() {company_id, company_key, strMachine_id, strStart_time, strEnd_time}, Me.fensavo_get_graphical_history_data_intervalOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion relay for the interval query.
    ''' </summary>
    Private Sub Onfensavo_get_graphical_history_data_intervalOperationCompleted(ByVal arg As Object)
        ' Skips event construction when fensavo_get_graphical_history_data_intervalCompleted has
        ' no subscribers.
        If (Not (Me.fensavo_get_graphical_history_data_intervalCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, error, cancellation flag and user state are forwarded unchanged.
            RaiseEvent fensavo_get_graphical_history_data_intervalCompleted(Me, New fensavo_get_graphical_history_data_intervalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.shopfloor.example/ws/Service1/fensavo_get_new_system_message_emails", RequestNamespace:="http://www.shopfloor.example/ws/Service1", ResponseNamespace:="http://www.shopfloor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_new_system_message_emails(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Only the two company values are sent; the reply is a DataSet.
        Dim results() As Object = Me.Invoke("fensavo_get_new_system_message_emails", New Object() {company_id, company_key})
        ' DataSet reply at index 0; Nothing is possible if the response element is nil.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_new_system_message_emails(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking start of the message query; pair it with
        ' Endfensavo_get_new_system_message_emails.
        Return Me.BeginInvoke("fensavo_get_new_system_message_emails", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_new_system_message_emails(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until the reply arrives and rethrows any fault.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same DataSet cast as the blocking form.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_new_system_message_emailsAsync(ByVal company_id As String, ByVal company_key As String)
        ' Forwards with Nothing as userState.
        Me.fensavo_get_new_system_message_emailsAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_new_system_message_emailsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Cached delegate for the message query, created once per proxy.
        If (Me.fensavo_get_new_system_message_emailsOperationCompleted Is Nothing) Then
            Me.fensavo_get_new_system_message_emailsOperationCompleted = AddressOf Me.Onfensavo_get_new_system_message_emailsOperationCompleted
        End If
        ' Two-element array in signature order; completion arrives through the handler below.
        Me.InvokeAsync("fensavo_get_new_system_message_emails", New Object() {company_id, company_key}, Me.fensavo_get_new_system_message_emailsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion relay for the message query.
    ''' </summary>
    Private Sub Onfensavo_get_new_system_message_emailsOperationCompleted(ByVal arg As Object)
        ' Does nothing when fensavo_get_new_system_message_emailsCompleted has no handlers.
        If (Not (Me.fensavo_get_new_system_message_emailsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the DataSet in Results along with error, cancellation flag and user state.
            RaiseEvent fensavo_get_new_system_message_emailsCompleted(Me, New fensavo_get_new_system_message_emailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.shopfloor.example/ws/Service1/fensavo_update_system_message_status", RequestNamespace:="http://www.shopfloor.example/ws/Service1", ResponseNamespace:="http://www.shopfloor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_system_message_status(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal status As String, ByVal status_message As String) As System.Data.DataSet
        ' Unlike the other update calls this one returns a DataSet, and status is a String here
        ' while the improvement update sends status as an Integer, so values are not
        ' interchangeable between the two operations.
        Dim results() As Object = Me.Invoke("fensavo_update_system_message_status", New Object() {company_id, company_key, record_no, status, status_message})
        ' DataSet reply at index 0, cast from Object.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_update_system_message_status(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal status As String, ByVal status_message As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking start of the status update; the IAsyncResult must go to
        ' Endfensavo_update_system_message_status.
        Return Me.BeginInvoke("fensavo_update_system_message_status", New Object() {company_id, company_key, record_no, status, status_message}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_update_system_message_status(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for the status update and rethrows any failure raised during it.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_system_message_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal status As String, ByVal status_message As String)
        ' Forwards with Nothing as userState.
        Me.fensavo_update_system_message_statusAsync(company_id, company_key, record_no, status, status_message, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_system_message_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal status As String, ByVal status_message As String, ByVal userState As Object)
        ' Cached delegate for the status update, created on the first Async call and reused
        ' afterwards.
        If (Me.fensavo_update_system_message_statusOperationCompleted Is Nothing) Then
            Me.fensavo_update_system_message_statusOperationCompleted = AddressOf Me.Onfensavo_update_system_message_statusOperationCompleted
        End If
        ' Five values in signature order: company values, record_no, the status text and
        ' status_message.
        Me.InvokeAsync("fensavo_update_system_message_status", New Object() {company_id, company_key, record_no, status, status_message}, Me.fensavo_update_system_message_statusOperationCompleted, userState)
    End Sub
    
End Class
