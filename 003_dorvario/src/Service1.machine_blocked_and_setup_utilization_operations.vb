' Calls a set of SOAP web service operations over HTTP: machine blocked status, employee stopping
' orders, counts of internal activities, setup time stamps, setup utilization reports and formula
' explanations. Most operations are offered in three styles. A blocking method packs its arguments
' into an object array for Invoke and casts element 0 of the reply. A Begin/End pair does the same
' through BeginInvoke and EndInvoke. An Async pair hands the array to InvokeAsync with a
' completion delegate that is built once, kept in a field and reused. That delegate's handler
' unwraps InvokeCompletedEventArgs and raises the matching Completed event, so handlers must be
' attached before the reply arrives. The string passed to each invoke call names the method whose
' attribute supplies the SOAP action and namespaces.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Runs as the completion callback for the first-piece async call. The base class passes an
    ''' untyped argument, so it is cast back to InvokeCompletedEventArgs and its four parts are
    ''' forwarded in a typed event args object.
    ''' </summary>
    Private Sub Onfensavo_set_employee_first_pieceOperationCompleted(ByVal arg As Object)
        ' Tests the event's hidden backing field, so no args object is built when nobody has
        ' subscribed. A reply that arrives with no handler attached is dropped, along with any
        ' error it carries.
        If (Not (Me.fensavo_set_employee_first_pieceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed on in this order. If Error is
            ' set, reading the result from the event args is expected to throw rather than return
            ' a value.
            RaiseEvent fensavo_set_employee_first_pieceCompleted(Me, New fensavo_set_employee_first_pieceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Document/literal with wrapped parameters: the request body is one element named after the
    ''' operation, with one child per parameter named after that parameter. Renaming a parameter in
    ''' the signature below therefore changes what goes on the wire. The action string must match
    ''' the service's exactly.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_set_machine_blocked_status", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_set_machine_blocked_status(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal status As Boolean) As Boolean
        ' Invoke finds this method by the given name, reads its attribute and serializes the array
        ' in parameter order. A SOAP fault comes back as a thrown SoapException and a transport
        ' failure as a WebException; neither is caught here.
        Dim results() As Object = Me.Invoke("fensavo_set_machine_blocked_status", New Object() {company_id, company_key, machine_id, status})
        ' Element 0 holds the deserialized return value. It is converted to Boolean; what True or
        ' False means is decided by the service.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Starts the same request without blocking. The callback runs when the reply is in, and
    ''' asyncState comes back as the AsyncState of the returned IAsyncResult.
    ''' </summary>
    Public Function Beginfensavo_set_machine_blocked_status(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal status As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_set_machine_blocked_status", New Object() {company_id, company_key, machine_id, status}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Needs the IAsyncResult returned by the matching Begin call. It blocks until the reply is in
    ''' if the call is still running, and rethrows any fault or transport error that ended the call.
    ''' </summary>
    Public Function Endfensavo_set_machine_blocked_status(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as user state, so this call can't later be told apart from other calls by its
    ''' state, or cancelled through it.
    ''' </summary>
    Public Overloads Sub fensavo_set_machine_blocked_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal status As Boolean)
        Me.fensavo_set_machine_blocked_statusAsync(company_id, company_key, machine_id, status, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState travels back in the completed event args and lets the base class track this call.
    ''' Giving the same non-Nothing state to two calls that are both still running is rejected by
    ''' the base class with an exception.
    ''' </summary>
    Public Overloads Sub fensavo_set_machine_blocked_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal status As Boolean, ByVal userState As Object)
        ' The delegate is created on first use and kept. Every later async call of this operation
        ' shares that one callback instance.
        If (Me.fensavo_set_machine_blocked_statusOperationCompleted Is Nothing) Then
            Me.fensavo_set_machine_blocked_statusOperationCompleted = AddressOf Me.Onfensavo_set_machine_blocked_statusOperationCompleted
        End If
        ' Returns at once. When the call ends, the base class invokes the stored delegate through
        ' the synchronization context captured here, so a caller on a UI thread gets its event on
        ' that thread.
        Me.InvokeAsync("fensavo_set_machine_blocked_status", New Object() {company_id, company_key, machine_id, status}, Me.fensavo_set_machine_blocked_statusOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the machine-blocked-status async call. It bridges the base class's
    ''' untyped callback to the public Completed event.
    ''' </summary>
    Private Sub Onfensavo_set_machine_blocked_statusOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the reply, including a failure, is ignored.
        If (Not (Me.fensavo_set_machine_blocked_statusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args let a handler read the Boolean result, while Error and Cancelled
            ' report how the call ended.
            RaiseEvent fensavo_set_machine_blocked_statusCompleted(Me, New fensavo_set_machine_blocked_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This has the same four arguments as fensavo_set_machine_blocked_status but a different
    ''' action URI. The service treats it as a separate operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_set_machine_blocked_status_3_0_S", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_set_machine_blocked_status_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal status As Boolean) As Boolean
        ' Sends the same four values in the same order as the plain blocked-status call. Only the
        ' method name differs, and Invoke uses that name to pick this method's attribute and
        ' action.
        Dim results() As Object = Me.Invoke("fensavo_set_machine_blocked_status_3_0_S", New Object() {company_id, company_key, machine_id, status})
        ' Element 0 is converted to Boolean exactly as in the plain call.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Non-blocking start of the _3_0_S request. It pairs only with
    ''' Endfensavo_set_machine_blocked_status_3_0_S; ending it through the plain End method is not a
    ''' matched pair.
    ''' </summary>
    Public Function Beginfensavo_set_machine_blocked_status_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal status As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_set_machine_blocked_status_3_0_S", New Object() {company_id, company_key, machine_id, status}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until the reply is in if it hasn't arrived, then rethrows a failure or returns
    ''' element 0 as Boolean.
    ''' </summary>
    Public Function Endfensavo_set_machine_blocked_status_3_0_S(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Overload that sends Nothing as user state.
    ''' </summary>
    Public Overloads Sub fensavo_set_machine_blocked_status_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal status As Boolean)
        Me.fensavo_set_machine_blocked_status_3_0_SAsync(company_id, company_key, machine_id, status, Nothing)
    End Sub
    
    ''' <summary>
    ''' This operation has its own delegate field and event, so completions of the plain and _3_0_S
    ''' calls never reach each other's handlers.
    ''' </summary>
    Public Overloads Sub fensavo_set_machine_blocked_status_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal status As Boolean, ByVal userState As Object)
        If (Me.fensavo_set_machine_blocked_status_3_0_SOperationCompleted Is Nothing) Then
            Me.fensavo_set_machine_blocked_status_3_0_SOperationCompleted = AddressOf Me.Onfensavo_set_machine_blocked_status_3_0_SOperationCompleted
        End If
        ' The method name string must match this method family; a copy-paste of the plain name
        ' here would send the plain action instead.
        Me.InvokeAsync("fensavo_set_machine_blocked_status_3_0_S", New Object() {company_id, company_key, machine_id, status}, Me.fensavo_set_machine_blocked_status_3_0_SOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the _3_0_S Completed event from the base class callback, but only when a handler is
    ''' attached.
    ''' </summary>
    Private Sub Onfensavo_set_machine_blocked_status_3_0_SOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_set_machine_blocked_status_3_0_SCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the outcome, error, cancel flag and user state unchanged.
            RaiseEvent fensavo_set_machine_blocked_status_3_0_SCompleted(Me, New fensavo_set_machine_blocked_status_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action and namespaces for the employee stopping order operation, with wrapped
    ''' document/literal parameters, as for the other operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_set_employee_stopping_order", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_set_employee_stopping_order( _
                ByVal company_id As String,  _
                ByVal company_key As String,  _
                ByVal p_order As String,  _
                ByVal card_no As String,  _
                ByVal strEmployee_ID As String,  _
                ByVal bolSingle_order As Boolean) As Boolean
        ' Six values in signature order: the company pair, then p_order, card_no, strEmployee_ID
        ' and bolSingle_order. The serializer matches array positions to the signature, so the two
        ' must stay in step.
        Dim results() As Object = Me.Invoke("fensavo_set_employee_stopping_order", New Object() {company_id, company_key, p_order, card_no, strEmployee_ID, bolSingle_order})
        ' Returns the service's Boolean answer; faults throw instead of producing False.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Non-blocking start with the same six values, followed by the callback and the state that is
    ''' returned on the IAsyncResult.
    ''' </summary>
    Public Function Beginfensavo_set_employee_stopping_order( _
                ByVal company_id As String,  _
                ByVal company_key As String,  _
                ByVal p_order As String,  _
                ByVal card_no As String,  _
                ByVal strEmployee_ID As String,  _
                ByVal bolSingle_order As Boolean,  _
                ByVal callback As System.AsyncCallback,  _
                ByVal asyncState As Object) As System.IAsyncResult
        ' Array order must match the blocking call, or the service reads each value under the
        ' wrong element.
        Return Me.BeginInvoke("fensavo_set_employee_stopping_order", New Object() {company_id, company_key, p_order, card_no, strEmployee_ID, bolSingle_order}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Pass the IAsyncResult from the matching Begin call; errors from the call are rethrown here.
    ''' </summary>
    Public Function Endfensavo_set_employee_stopping_order(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Forwards to the full overload with Nothing as user state.
    ''' </summary>
    Public Overloads Sub fensavo_set_employee_stopping_orderAsync( _
                ByVal company_id As String,  _
                ByVal company_key As String,  _
                ByVal p_order As String,  _
                ByVal card_no As String,  _
                ByVal strEmployee_ID As String,  _
                ByVal bolSingle_order As Boolean)
        ' The seven-argument overload below does the work.
        Me.fensavo_set_employee_stopping_orderAsync(company_id, company_key, p_order, card_no, strEmployee_ID, bolSingle_order, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState is returned in the completed args, and the base class tracks the call by it while
    ''' it is running.
    ''' </summary>
    Public Overloads Sub fensavo_set_employee_stopping_orderAsync( _
                ByVal company_id As String,  _
                ByVal company_key As String,  _
                ByVal p_order As String,  _
                ByVal card_no As String,  _
                ByVal strEmployee_ID As String,  _
                ByVal bolSingle_order As Boolean,  _
                ByVal userState As Object)
        ' Lazily creates and caches the completion delegate for this operation.
        If (Me.fensavo_set_employee_stopping_orderOperationCompleted Is Nothing) Then
            Me.fensavo_set_employee_stopping_orderOperationCompleted = AddressOf Me.Onfensavo_set_employee_stopping_orderOperationCompleted
        End If
        ' Queues the request and returns. The outcome only reaches callers through the
        ' stopping-order Completed event.
        Me.InvokeAsync("fensavo_set_employee_stopping_order", New Object() {company_id, company_key, p_order, card_no, strEmployee_ID, bolSingle_order}, Me.fensavo_set_employee_stopping_orderOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the stopping-order call.
    ''' </summary>
    Private Sub Onfensavo_set_employee_stopping_orderOperationCompleted(ByVal arg As Object)
        ' Skips raising the event, and drops the reply, when nobody is listening.
        If (Not (Me.fensavo_set_employee_stopping_orderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A handler receives the Boolean result together with any Error, the Cancelled flag
            ' and the caller's UserState.
            RaiseEvent fensavo_set_employee_stopping_orderCompleted(Me, New fensavo_set_employee_stopping_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The action string is split across two lines with &amp; and joined into one constant. An edit
    ''' must not add spaces or characters at the join, or the action no longer matches the service.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_number_of_internal_activities_by_" & _
        "criteria", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_number_of_internal_activities_by_criteria( _
                ByVal company_id As String,  _
                ByVal company_key As String,  _
                ByVal strCriteria As String,  _
                ByVal strDepartment As String,  _
                ByVal strZone As String,  _
                ByVal strCategory As String,  _
                ByVal machine_id As String) As Integer
        ' Seven values: the company pair, then strCriteria, strDepartment, strZone, strCategory
        ' and machine_id, passed through as given. How empty or Nothing filters are treated is up
        ' to the service.
        Dim results() As Object = Me.Invoke("fensavo_get_number_of_internal_activities_by_criteria", New Object() {company_id, company_key, strCriteria, strDepartment, strZone, strCategory, machine_id})
        ' Element 0 is the count sent back, converted to Integer.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Non-blocking start with the same seven values plus callback and state.
    ''' </summary>
    Public Function Beginfensavo_get_number_of_internal_activities_by_criteria( _
                ByVal company_id As String,  _
                ByVal company_key As String,  _
                ByVal strCriteria As String,  _
                ByVal strDepartment As String,  _
                ByVal strZone As String,  _
                ByVal strCategory As String,  _
                ByVal machine_id As String,  _
                ByVal callback As System.AsyncCallback,  _
                ByVal asyncState As Object) As System.IAsyncResult
        ' Same array and order as the blocking call.
        Return Me.BeginInvoke("fensavo_get_number_of_internal_activities_by_criteria", New Object() {company_id, company_key, strCriteria, strDepartment, strZone, strCategory, machine_id}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Finishes the count request; it rethrows a failure or returns the count as Integer.
    ''' </summary>
    Public Function Endfensavo_get_number_of_internal_activities_by_criteria(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as user state.
    ''' </summary>
    Public Overloads Sub fensavo_get_number_of_internal_activities_by_criteriaAsync( _
                ByVal company_id As String,  _
                ByVal company_key As String,  _
                ByVal strCriteria As String,  _
                ByVal strDepartment As String,  _
                ByVal strZone As String,  _
                ByVal strCategory As String,  _
                ByVal machine_id As String)
        Me.fensavo_get_number_of_internal_activities_by_criteriaAsync(company_id, company_key, strCriteria, strDepartment, strZone, strCategory, machine_id, Nothing)
    End Sub
    
    ''' <summary>
    ''' The full Async overload. userState is given back to the Completed handler so a caller can
    ''' match replies to requests.
    ''' </summary>
    Public Overloads Sub fensavo_get_number_of_internal_activities_by_criteriaAsync( _
                ByVal company_id As String,  _
                ByVal company_key As String,  _
                ByVal strCriteria As String,  _
                ByVal strDepartment As String,  _
                ByVal strZone As String,  _
                ByVal strCategory As String,  _
                ByVal machine_id As String,  _
                ByVal userState As Object)
        ' Creates the callback delegate only once per proxy instance, then reuses it.
        If (Me.fensavo_get_number_of_internal_activities_by_criteriaOperationCompleted Is Nothing) Then
            Me.fensavo_get_number_of_internal_activities_by_criteriaOperationCompleted = AddressOf Me.Onfensavo_get_number_of_internal_activities_by_criteriaOperationCompleted
        End If
        ' Starts the request and returns. The count reaches callers through the matching Completed
        ' event.
        Me.InvokeAsync("fensavo_get_number_of_internal_activities_by_criteria", New Object() {company_id, company_key, strCriteria, strDepartment, strZone, strCategory, machine_id}, Me.fensavo_get_number_of_internal_activities_by_criteriaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges the base class callback to the count operation's Completed event.
    ''' </summary>
    Private Sub Onfensavo_get_number_of_internal_activities_by_criteriaOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_number_of_internal_activities_by_criteriaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args carry the Integer result plus Error, Cancelled and UserState.
            RaiseEvent fensavo_get_number_of_internal_activities_by_criteriaCompleted(Me, New fensavo_get_number_of_internal_activities_by_criteriaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The parameters here are named strCompany_id and strCompany_key rather than company_id and
    ''' company_key. In wrapped style these names become request element names, so they can't be
    ''' aligned with the other operations without changing what the service receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_setup_time_now", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_setup_time_now(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal p_order As String) As Boolean
        ' Three values in order: the company pair and p_order. The service decides which time is
        ' written.
        Dim results() As Object = Me.Invoke("fensavo_update_setup_time_now", New Object() {strCompany_id, strCompany_key, p_order})
        ' Returns the service's Boolean answer for the setup time update.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Non-blocking start of the setup time update.
    ''' </summary>
    Public Function Beginfensavo_update_setup_time_now(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal p_order As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_setup_time_now", New Object() {strCompany_id, strCompany_key, p_order}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Ends the update started by the matching Begin call and returns its Boolean result, or
    ''' rethrows the failure.
    ''' </summary>
    Public Function Endfensavo_update_setup_time_now(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Overload with Nothing as user state.
    ''' </summary>
    Public Overloads Sub fensavo_update_setup_time_nowAsync(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal p_order As String)
        Me.fensavo_update_setup_time_nowAsync(strCompany_id, strCompany_key, p_order, Nothing)
    End Sub
    
    ''' <summary>
    ''' Full Async overload for the setup time update.
    ''' </summary>
    Public Overloads Sub fensavo_update_setup_time_nowAsync(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal p_order As String, ByVal userState As Object)
        ' The delegate field starts empty and is filled on the first async call.
        If (Me.fensavo_update_setup_time_nowOperationCompleted Is Nothing) Then
            Me.fensavo_update_setup_time_nowOperationCompleted = AddressOf Me.Onfensavo_update_setup_time_nowOperationCompleted
        End If
        ' Returns immediately; completion is routed to the handler below.
        Me.InvokeAsync("fensavo_update_setup_time_now", New Object() {strCompany_id, strCompany_key, p_order}, Me.fensavo_update_setup_time_nowOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler that raises the setup-time Completed event.
    ''' </summary>
    Private Sub Onfensavo_update_setup_time_nowOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_update_setup_time_nowCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the base class results and status through unchanged.
            RaiseEvent fensavo_update_setup_time_nowCompleted(Me, New fensavo_update_setup_time_nowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This has the same three arguments as fensavo_update_setup_time_now but its own action URI.
    ''' Switching between the two changes which service operation runs.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_setup_time_now_3_0_S", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_setup_time_now_3_0_S(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal p_order As String) As Boolean
        ' Same three values and order as the plain update. Invoke takes this name to look up the
        ' _3_0_S attribute and action.
        Dim results() As Object = Me.Invoke("fensavo_update_setup_time_now_3_0_S", New Object() {strCompany_id, strCompany_key, p_order})
        ' Converts element 0 to Boolean, as the plain update does.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Non-blocking start of the _3_0_S update.
    ''' </summary>
    Public Function Beginfensavo_update_setup_time_now_3_0_S(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal p_order As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_setup_time_now_3_0_S", New Object() {strCompany_id, strCompany_key, p_order}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Pairs only with the _3_0_S Begin method; it blocks if the reply is not yet in.
    ''' </summary>
    Public Function Endfensavo_update_setup_time_now_3_0_S(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Overload with Nothing as user state.
    ''' </summary>
    Public Overloads Sub fensavo_update_setup_time_now_3_0_SAsync(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal p_order As String)
        Me.fensavo_update_setup_time_now_3_0_SAsync(strCompany_id, strCompany_key, p_order, Nothing)
    End Sub
    
    ''' <summary>
    ''' Uses its own delegate field and event, separate from the plain update's.
    ''' </summary>
    Public Overloads Sub fensavo_update_setup_time_now_3_0_SAsync(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal p_order As String, ByVal userState As Object)
        If (Me.fensavo_update_setup_time_now_3_0_SOperationCompleted Is Nothing) Then
            Me.fensavo_update_setup_time_now_3_0_SOperationCompleted = AddressOf Me.Onfensavo_update_setup_time_now_3_0_SOperationCompleted
        End If
        ' The name string decides which action is sent, so it must keep the _3_0_S suffix.
        Me.InvokeAsync("fensavo_update_setup_time_now_3_0_S", New Object() {strCompany_id, strCompany_key, p_order}, Me.fensavo_update_setup_time_now_3_0_SOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the _3_0_S update.
    ''' </summary>
    Private Sub Onfensavo_update_setup_time_now_3_0_SOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_update_setup_time_now_3_0_SCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards result, error, cancel flag and state to subscribers.
            RaiseEvent fensavo_update_setup_time_now_3_0_SCompleted(Me, New fensavo_update_setup_time_now_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action and namespaces for the setup utilization report, sent as wrapped document/literal.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_setup_utilization_degree", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_setup_utilization_degree( _
                ByVal strCompany_id As String,  _
                ByVal strCompany_key As String,  _
                ByVal username As String,  _
                ByVal shift_from As String,  _
                ByVal shift_to As String,  _
                ByVal department_from As String,  _
                ByVal department_to As String,  _
                ByVal zone_from As String,  _
                ByVal zone_to As String,  _
                ByVal category_from As String,  _
                ByVal category_to As String,  _
                ByVal machine_from As String,  _
                ByVal machine_to As String,  _
                ByVal date_from As Date,  _
                ByVal date_to As Date,  _
                ByVal stop_reason_from As String,  _
                ByVal stop_reason_to As String,  _
                ByVal tool_id_from As String,  _
                ByVal tool_id_to As String,  _
                ByVal setup_type_from As String,  _
                ByVal setup_type_to As String,  _
                ByVal data_to_return As String) As System.Data.DataSet
        ' 22 values in signature order: the company pair, username, then from/to pairs for shift,
        ' department, zone, category and machine. Next come the date range as Date values, then
        ' from/to pairs for stop reason, tool and setup type, and finally data_to_return. Swapping
        ' a from with its to changes the range asked for.
        Dim results() As Object = Me.Invoke("fensavo_report_setup_utilization_degree", New Object() {strCompany_id, strCompany_key, username, shift_from, shift_to, department_from, department_to, zone_from, zone_to, category_from, category_to, machine_from, machine_to, date_from, date_to, stop_reason_from, stop_reason_to, tool_id_from, tool_id_to, setup_type_from, setup_type_to, data_to_return})
        ' The DataSet is rebuilt from the reply XML. CType on a Nothing element yields Nothing
        ' rather than throwing, so callers should test the result before reading its tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Non-blocking start of the report. It takes the same 22 values, then the callback and the
    ''' state object.
    ''' </summary>
    Public Function Beginfensavo_report_setup_utilization_degree( _
                ByVal strCompany_id As String,  _
                ByVal strCompany_key As String,  _
                ByVal username As String,  _
                ByVal shift_from As String,  _
                ByVal shift_to As String,  _
                ByVal department_from As String,  _
                ByVal department_to As String,  _
                ByVal zone_from As String,  _
                ByVal zone_to As String,  _
                ByVal category_from As String,  _
                ByVal category_to As String,  _
                ByVal machine_from As String,  _
                ByVal machine_to As String,  _
                ByVal date_from As Date,  _
                ByVal date_to As Date,  _
                ByVal stop_reason_from As String,  _
                ByVal stop_reason_to As String,  _
                ByVal tool_id_from As String,  _
                ByVal tool_id_to As String,  _
                ByVal setup_type_from As String,  _
                ByVal setup_type_to As String,  _
                ByVal data_to_return As String,  _
                ByVal callback As System.AsyncCallback,  _
                ByVal asyncState As Object) As System.IAsyncResult
        ' The array must list the values exactly as the blocking call does.
        Return Me.BeginInvoke("fensavo_report_setup_utilization_degree", New Object() {strCompany_id, strCompany_key, username, shift_from, shift_to, department_from, department_to, zone_from, zone_to, category_from, category_to, machine_from, machine_to, date_from, date_to, stop_reason_from, stop_reason_to, tool_id_from, tool_id_to, setup_type_from, setup_type_to, data_to_return}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Ends the report call and returns the DataSet, or rethrows the fault or transport error that
    ''' ended it.
    ''' </summary>
    Public Function Endfensavo_report_setup_utilization_degree(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards all 22 values with Nothing as user state.
    ''' </summary>
    Public Overloads Sub fensavo_report_setup_utilization_degreeAsync( _
                ByVal strCompany_id As String,  _
                ByVal strCompany_key As String,  _
                ByVal username As String,  _
                ByVal shift_from As String,  _
                ByVal shift_to As String,  _
                ByVal department_from As String,  _
                ByVal department_to As String,  _
                ByVal zone_from As String,  _
                ByVal zone_to As String,  _
                ByVal category_from As String,  _
                ByVal category_to As String,  _
                ByVal machine_from As String,  _
                ByVal machine_to As String,  _
                ByVal date_from As Date,  _
                ByVal date_to As Date,  _
                ByVal stop_reason_from As String,  _
                ByVal stop_reason_to As String,  _
                ByVal tool_id_from As String,  _
                ByVal tool_id_to As String,  _
                ByVal setup_type_from As String,  _
                ByVal setup_type_to As String,  _
                ByVal data_to_return As String)
        ' Delegates to the overload that takes userState.
        Me.fensavo_report_setup_utilization_degreeAsync(strCompany_id, strCompany_key, username, shift_from, shift_to, department_from, department_to, zone_from, zone_to, category_from, category_to, machine_from, machine_to, date_from, date_to, stop_reason_from, stop_reason_to, tool_id_from, tool_id_to, setup_type_from, setup_type_to, data_to_return, Nothing)
    End Sub
    
    ''' <summary>
    ''' Full Async overload for the report. The DataSet reaches callers through the Completed event
    ''' args.
    ''' </summary>
    Public Overloads Sub fensavo_report_setup_utilization_degreeAsync( _
                ByVal strCompany_id As String,  _
                ByVal strCompany_key As String,  _
                ByVal username As String,  _
                ByVal shift_from As String,  _
                ByVal shift_to As String,  _
                ByVal department_from As String,  _
                ByVal department_to As String,  _
                ByVal zone_from As String,  _
                ByVal zone_to As String,  _
                ByVal category_from As String,  _
                ByVal category_to As String,  _
                ByVal machine_from As String,  _
                ByVal machine_to As String,  _
                ByVal date_from As Date,  _
                ByVal date_to As Date,  _
                ByVal stop_reason_from As String,  _
                ByVal stop_reason_to As String,  _
                ByVal tool_id_from As String,  _
                ByVal tool_id_to As String,  _
                ByVal setup_type_from As String,  _
                ByVal setup_type_to As String,  _
                ByVal data_to_return As String,  _
                ByVal userState As Object)
        ' Creates the report's completion delegate on the first async call and keeps it.
        If (Me.fensavo_report_setup_utilization_degreeOperationCompleted Is Nothing) Then
            Me.fensavo_report_setup_utilization_degreeOperationCompleted = AddressOf Me.Onfensavo_report_setup_utilization_degreeOperationCompleted
        End If
        ' Queues the request with the shared delegate and the caller's state.
        Me.InvokeAsync("fensavo_report_setup_utilization_degree", New Object() {strCompany_id, strCompany_key, username, shift_from, shift_to, department_from, department_to, zone_from, zone_to, category_from, category_to, machine_from, machine_to, date_from, date_to, stop_reason_from, stop_reason_to, tool_id_from, tool_id_to, setup_type_from, setup_type_to, data_to_return}, Me.fensavo_report_setup_utilization_degreeOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the report call.
    ''' </summary>
    Private Sub Onfensavo_report_setup_utilization_degreeOperationCompleted(ByVal arg As Object)
        ' No subscriber means the returned DataSet is dropped.
        If (Not (Me.fensavo_report_setup_utilization_degreeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args expose the DataSet along with Error, Cancelled and UserState.
            RaiseEvent fensavo_report_setup_utilization_degreeCompleted(Me, New fensavo_report_setup_utilization_degreeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' A separate action for the report, split across two lines with &amp; and joined into one
    ''' constant. Keep the join free of spaces.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_setup_utilization_degree_15_2_1"& _
        "5", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_setup_utilization_degree_15_2_15( _
                ByVal strCompany_id As String,  _
                ByVal strCompany_key As String,  _
                ByVal username As String,  _
                ByVal shift_from As String,  _
                ByVal shift_to As String,  _
                ByVal department_from As String,  _
                ByVal department_to As String,  _
                ByVal zone_from As String,  _
                ByVal zone_to As String,  _
                ByVal category_from As String,  _
                ByVal category_to As String,  _
                ByVal machine_from As String,  _
                ByVal machine_to As String,  _
                ByVal date_from As String,  _
                ByVal date_to As String,  _
                ByVal stop_reason_from As String,  _
                ByVal stop_reason_to As String,  _
                ByVal tool_id_from As String,  _
                ByVal tool_id_to As String,  _
                ByVal setup_type_from As String,  _
                ByVal setup_type_to As String,  _
                ByVal data_to_return As String) As System.Data.DataSet
        ' Matches the other report call value for value, except that date_from and date_to are
        ' strings here. The caller chooses their text format, which the service must be able to
        ' read; the Date version leaves date formatting to the XML serializer.
        Dim results() As Object = Me.Invoke("fensavo_report_setup_utilization_degree_15_2_15", New Object() {strCompany_id, strCompany_key, username, shift_from, shift_to, department_from, department_to, zone_from, zone_to, category_from, category_to, machine_from, machine_to, date_from, date_to, stop_reason_from, stop_reason_to, tool_id_from, tool_id_to, setup_type_from, setup_type_to, data_to_return})
        ' As with the Date version, a Nothing element gives a Nothing DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Non-blocking start of the string-date report.
    ''' </summary>
    Public Function Beginfensavo_report_setup_utilization_degree_15_2_15( _
                ByVal strCompany_id As String,  _
                ByVal strCompany_key As String,  _
                ByVal username As String,  _
                ByVal shift_from As String,  _
                ByVal shift_to As String,  _
                ByVal department_from As String,  _
                ByVal department_to As String,  _
                ByVal zone_from As String,  _
                ByVal zone_to As String,  _
                ByVal category_from As String,  _
                ByVal category_to As String,  _
                ByVal machine_from As String,  _
                ByVal machine_to As String,  _
                ByVal date_from As String,  _
                ByVal date_to As String,  _
                ByVal stop_reason_from As String,  _
                ByVal stop_reason_to As String,  _
                ByVal tool_id_from As String,  _
                ByVal tool_id_to As String,  _
                ByVal setup_type_from As String,  _
                ByVal setup_type_to As String,  _
                ByVal data_to_return As String,  _
                ByVal callback As System.AsyncCallback,  _
                ByVal asyncState As Object) As System.IAsyncResult
        ' The same 22 values, in the same order as the blocking call.
        Return Me.BeginInvoke("fensavo_report_setup_utilization_degree_15_2_15", New Object() {strCompany_id, strCompany_key, username, shift_from, shift_to, department_from, department_to, zone_from, zone_to, category_from, category_to, machine_from, machine_to, date_from, date_to, stop_reason_from, stop_reason_to, tool_id_from, tool_id_to, setup_type_from, setup_type_to, data_to_return}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Ends the string-date report and returns its DataSet.
    ''' </summary>
    Public Function Endfensavo_report_setup_utilization_degree_15_2_15(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as user state.
    ''' </summary>
    Public Overloads Sub fensavo_report_setup_utilization_degree_15_2_15Async( _
                ByVal strCompany_id As String,  _
                ByVal strCompany_key As String,  _
                ByVal username As String,  _
                ByVal shift_from As String,  _
                ByVal shift_to As String,  _
                ByVal department_from As String,  _
                ByVal department_to As String,  _
                ByVal zone_from As String,  _
                ByVal zone_to As String,  _
                ByVal category_from As String,  _
                ByVal category_to As String,  _
                ByVal machine_from As String,  _
                ByVal machine_to As String,  _
                ByVal date_from As String,  _
                ByVal date_to As String,  _
                ByVal stop_reason_from As String,  _
                ByVal stop_reason_to As String,  _
                ByVal tool_id_from As String,  _
                ByVal tool_id_to As String,  _
                ByVal setup_type_from As String,  _
                ByVal setup_type_to As String,  _
                ByVal data_to_return As String)
        ' Calls the full overload below.
        Me.fensavo_report_setup_utilization_degree_15_2_15Async(strCompany_id, strCompany_key, username, shift_from, shift_to, department_from, department_to, zone_from, zone_to, category_from, category_to, machine_from, machine_to, date_from, date_to, stop_reason_from, stop_reason_to, tool_id_from, tool_id_to, setup_type_from, setup_type_to, data_to_return, Nothing)
    End Sub
    
    ''' <summary>
    ''' Full Async overload for the string-date report.
    ''' </summary>
    Public Overloads Sub fensavo_report_setup_utilization_degree_15_2_15Async( _
                ByVal strCompany_id As String,  _
                ByVal strCompany_key As String,  _
                ByVal username As String,  _
                ByVal shift_from As String,  _
                ByVal shift_to As String,  _
                ByVal department_from As String,  _
                ByVal department_to As String,  _
                ByVal zone_from As String,  _
                ByVal zone_to As String,  _
                ByVal category_from As String,  _
                ByVal category_to As String,  _
                ByVal machine_from As String,  _
                ByVal machine_to As String,  _
                ByVal date_from As String,  _
                ByVal date_to As String,  _
                ByVal stop_reason_from As String,  _
                ByVal stop_reason_to As String,  _
                ByVal tool_id_from As String,  _
                ByVal tool_id_to As String,  _
                ByVal setup_type_from As String,  _
                ByVal setup_type_to As String,  _
                ByVal data_to_return As String,  _
                ByVal userState As Object)
        ' Lazily caches this report's completion delegate, separate from the Date version's.
        If (Me.fensavo_report_setup_utilization_degree_15_2_15OperationCompleted Is Nothing) Then
            Me.fensavo_report_setup_utilization_degree_15_2_15OperationCompleted = AddressOf Me.Onfensavo_report_setup_utilization_degree_15_2_15OperationCompleted
        End If
        ' Queues the request under the _15_2_15 name, so it sends that method's action.
        Me.InvokeAsync("fensavo_report_setup_utilization_degree_15_2_15", New Object() {strCompany_id, strCompany_key, username, shift_from, shift_to, department_from, department_to, zone_from, zone_to, category_from, category_to, machine_from, machine_to, date_from, date_to, stop_reason_from, stop_reason_to, tool_id_from, tool_id_to, setup_type_from, setup_type_to, data_to_return}, Me.fensavo_report_setup_utilization_degree_15_2_15OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler that raises the string-date report's Completed event.
    ''' </summary>
    Private Sub Onfensavo_report_setup_utilization_degree_15_2_15OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_report_setup_utilization_degree_15_2_15CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands the DataSet result and call status to subscribers.
            RaiseEvent fensavo_report_setup_utilization_degree_15_2_15Completed(Me, New fensavo_report_setup_utilization_degree_15_2_15CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action and namespaces for the formula explanation request, wrapped document/literal.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_formula_explanation_SF17", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_formula_explanation_SF17(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal card_no As String, ByVal p_order As String) As String()
        ' Four values are sent in this order. card_no comes before p_order here, while
        ' fensavo_set_employee_stopping_order takes p_order first, so copying argument lists
        ' between the two calls swaps them.
        Dim results() As Object = Me.Invoke("fensavo_get_formula_explanation_SF17", New Object() {strCompany_id, strCompany_key, card_no, p_order})
        ' Element 0 becomes a String array. A reply without the array element gives Nothing, while
        ' an empty element gives a zero-length array, so callers should handle both.
        Return CType(results(0),String())
    End Function
    
    ''' <summary>
    ''' Non-blocking start of the formula explanation request. The IAsyncResult it returns must be
    ''' handed to EndInvoke to get the String array.
    ''' </summary>
    Public Function Beginfensavo_get_formula_explanation_SF17(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal card_no As String, ByVal p_order As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same order as the blocking call: the company pair, then card_no, then p_order.
        Return Me.BeginInvoke("fensavo_get_formula_explanation_SF17", New Object() {strCompany_id, strCompany_key, card_no, p_order}, callback, asyncState)
    End Function
    
End Class

End Namespace
